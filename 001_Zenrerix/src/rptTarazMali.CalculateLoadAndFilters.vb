' Drives a financial balance report form. On load it restores each filter from stored settings and
' fills the account list. The calculate button turns those filters into one call to
' Reporting.FinancialBalanceReport, whose DataSet feeds the summary text boxes and the result
' grids: table 0 is a single summary row, table 1 the main grid and table 2 the optional account
' info. Most filter handlers save the user's choice through Access.Settings, reload
' Session.SettingValues and call ClearResultData, so old figures are never shown beside changed
' filters. The _freezeControls flag skips that saving in the handlers that check it, and Load
' clears it only after every control is restored.
Imports DevExpress.XtraLayout.Utils
Imports Microsoft.Win32
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access.Reporting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI

Partial Public Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the report in three steps. It turns the combo and radio indexes into enum values,
    ''' picks one of three report scopes, then copies the results into the form. The wait dialog is
    ''' closed after the Try block on both the success path and the error path.
    ''' </summary>
    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click

        Dim waitForm As New DevExpress.Utils.WaitDialogForm("Obteniendo la información., por favor espere hasta que se completen todos los datos.", "Cargando datos del Informe")
        Try

            ' Index 0 of the radio group means received cheques and any other index means issued
            ' ones, matching how Load maps the stored ChequeDateType setting back to an index.
            Dim chqst As ChequeStatus = ChequeStatus.None

            If rdgrpChequeDateType.SelectedIndex = 0 Then
                chqst = ChequeStatus.Received
            Else
                chqst = ChequeStatus.Issued
            End If
            ' If a combo index falls outside 0–3 (for example -1 when nothing is selected), no
            ' Case matches and the variable keeps the enum's default value.
            Dim gpExpensesBy As GroupByType = Nothing
            Dim gpDuesBy As GroupByType = Nothing

            ' The expenses combo and the dues combo share the None and Individual choices at
            ' indexes 0 and 1, but map indexes 2 and 3 to their own GroupByType members.
            Select Case cmbGroupExpensesBy.SelectedIndex
                Case 0
                    gpExpensesBy = GroupByType.None
                Case 1
                    gpExpensesBy = GroupByType.Individual
                Case 2
                    gpExpensesBy = GroupByType.Expenses
                Case 3
                    gpExpensesBy = GroupByType.Individual_Expenses
            End Select
            Select Case cmbGroupDuesBy.SelectedIndex
                Case 0
                    gpDuesBy = GroupByType.None
                Case 1
                    gpDuesBy = GroupByType.Individual
                Case 2
                    gpDuesBy = GroupByType.Dues
                Case 3
                    gpDuesBy = GroupByType.Individual_Dues
            End Select

            ' Carries the caption texts for the special amount types into the report call, so
            ' these labels come from here and not from the reporting code.
            Dim at As New Reporting.AmountTypeText
            at.BalanceBefore = "مانده قبلی"
            at.UnknownPayments = "متفرقه"
            at.ExtraPaid = "بستانکار قبلی"
            at.ReceivedAllAmount = "خالص اشخاص دریافتی"
            at.ExtraDeposite = "سپرده واریزی"

            ' Scope precedence: a chosen group wins, then a single chosen account, then all
            ' accounts. Only the all-accounts call passes the account-info and disabled-accounts
            ' toggles; the group and single-account calls pass False for both.
            If lciGroup.Visible = True And GroupSelector1.EditValue > 0 Then
                dsRep = Reporting.FinancialBalanceReport(at, chqst, tsCheckChequeDate.IsOn, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, False, Session.UserConnection.ConnectionString, gpExpensesBy, gpDuesBy, GroupSelector1.EditValue, 0, False, False, tsPrintTypeInTitles.IsOn)
            Else
                ' The sixth argument is True only in this single-account call, and the account id
                ' goes in the slot after the group id. The group call above passes the group id
                ' with account 0 instead.
                If cmbAccounts.Enabled = True And cmbAccounts.EditValue > 0 Then
                    dsRep = Reporting.FinancialBalanceReport(at, chqst, tsCheckChequeDate.IsOn, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, True, Session.UserConnection.ConnectionString, gpExpensesBy, gpDuesBy, 0, CInt(cmbAccounts.EditValue), False, False, tsPrintTypeInTitles.IsOn)
                Else
                    dsRep = Reporting.FinancialBalanceReport(at, chqst, tsCheckChequeDate.IsOn, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, False, Session.UserConnection.ConnectionString, gpExpensesBy, gpDuesBy, 0, 0, tsWithAccountsInfo.IsOn, tsWithDisabledAccounts.IsOn, tsPrintTypeInTitles.IsOn)
                End If
            End If

            ' Every summary field is read from row 0 of table 0. An empty summary table would
            ' throw here, and the Catch block reports it.
            Dim dtSummary As DataTable = dsRep.Tables(0)
            ' "N0" formats with no decimals and with culture group separators, so 1234567.8 shows
            ' as 1,234,568 under a comma-grouping culture.
            txtAllInAmount.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.AllInAmount)).ToString("N0")
            txtAllOutAmount.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.AllOutAmount)).ToString("N0")
            txtUnknownPayments.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.UnknownPayments)).ToString("N0")
            txtExtraPaidBefore.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ExtraPaidBefore)).ToString("N0")
            txtExtraPaid.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ExtraPaid)).ToString("N0")

            ' The deposit is appended only when it is positive. For example, with ExtraPaid 12000
            ' and ExtraDeposit 5000 the box reads "12,000 + 5,000 Ahorro".
            If Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ExtraDeposit)) > 0 Then
                txtExtraPaid.Text += " + " + Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ExtraDeposit)).ToString("N0") + " Ahorro"
            End If

            txtRecCheques.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.RecCheques)).ToString("N0")
            txtIssuedCheques.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.IssuedCheques)).ToString("N0")
            txtSummaryRec.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.RecSummary)).ToString("N0")
            txtSummaryRemained.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.RemainedSummary)).ToString("N0")
            txtDiscountsRegged.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.DiscountsRegistered)).ToString("N0")
            txtObligationsBefore.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ObligationsBefore)).ToString("N0")
            txtObligationsRemained.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.ObligationsRemained)).ToString("N0")
            txtStockBefore.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.StockBefore)).ToString("N0")
            txtStockRemained.Text = Convert.ToDouble(dtSummary.Rows(0)(Reporting.SummaryColumns.StockRemain)).ToString("N0")

            ' Table 1 is bound before the custom summary is built, so colRemained's summary value
            ' is computed from the new rows.
            grdResult.DataSource = dsRep.Tables(1)

            ' Index 0 is kept as the column's own summary and index 1 is the balance line added
            ' below. Removing any earlier one first stops repeated calculations from stacking
            ' copies. ClearResultData removes it the same way.
            If colOutPaid.Summary.Count > 1 Then
                colOutPaid.Summary.RemoveAt(1)
            End If
            ' The balance text is built once from the current colRemained total. A remaining total
            ' of 250000 gives "Saldo: 250,000", and it does not update if the grid data changes
            ' later.
            colOutPaid.Summary.Add(SummaryItemType.Custom, "FieldName", "Saldo: " + Convert.ToDouble(colRemained.SummaryItem.SummaryValue).ToString("N0"))

            BandedGridView1.BestFitColumns()

            '''''Account Info

            If tsWithAccountsInfo.IsOn = True Then
                grdAccountsInfo.DataSource = dsRep.Tables(2)
                GridViewAccountsInfo.BestFitColumns()
            End If
            ' When the calendar setting is "1", the start date just used is saved as
            ' ReportPreviousDate. Load reads it back the next time the form opens.
            Dim whichCalendarIsActive As String = Session.GetSetting(Settings.LocalizationOptions.CalendarType, "0")
            If whichCalendarIsActive = "1" Then
                Access.Settings.SetSettingValue(Settings.ReportsOptions.ReportPreviousDate, PersianDatePicker1.PersianText.Text, SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
                ' Session.SettingValues is reloaded after each write, because Session.GetSetting
                ' reads from this cached collection rather than from the database.
                Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
            End If
        Catch ex As Exception
            ' The dialog is hidden first so the error message is not covered. The Close call after
            ' End Try still runs afterwards.
            waitForm.Hide()
            Dim r = DevExpress.XtraEditors.XtraMessageBox.Show(
            String.Format("{0}{1}", "Ha ocurrido un error inesperado durante el cálculo del informe", ex.Message),
             "!Se ha producido un error",
             MessageBoxButtons.OK, MessageBoxIcon.Error,
             MessageBoxDefaultButton.Button1)
        End Try
        waitForm.Close()
    End Sub

    ''' <summary>
    ''' Restores each filter from settings, using the defaults given in the GetSetting calls:
    ''' detailed print on, accounts info off, disabled accounts on, both groupings at index 0,
    ''' received cheques, cheque-date check off, type in titles off. It then fills the account lists
    ''' and the date.
    ''' </summary>
    Private Sub rptTarazMali_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each boolean setting is stored as the string "1" or "0", and any value other than "1"
        ' turns the switch off.
        Dim cb As String = Session.GetSetting(Settings.ReportsOptions.FinancialBalancePrintWithDetails, "1")
        If cb = "1" Then
            tsWithAdditionalInfo.IsOn = True
        Else
            tsWithAdditionalInfo.IsOn = False
        End If
        cb = Session.GetSetting(Settings.ReportsOptions.FinancialBalancePrintWithAccountsInfo, "0")
        If cb = "1" Then
            tsWithAccountsInfo.IsOn = True
        Else
            tsWithAccountsInfo.IsOn = False
        End If
        cb = Session.GetSetting(Settings.ReportsOptions.FinancialBalancePrintDisabledAccounts, "1")
        If cb = "1" Then
            tsWithDisabledAccounts.IsOn = True
        Else
            tsWithDisabledAccounts.IsOn = False
        End If
        ' The stored grouping index is converted with CInt, so a non-numeric stored value would
        ' throw here. An out-of-range index would leave the combo selection to the editor.
        cmbGroupExpensesBy.SelectedIndex = CInt(Session.GetSetting(Settings.ReportsOptions.FinancialBalanceExpensesGroupBy, "0"))
        cmbGroupDuesBy.SelectedIndex = CInt(Session.GetSetting(Settings.ReportsOptions.FinancialBalanceDuesGroupBy, "0"))

        ' Any stored value other than Settings.ChequeDateType.Received selects index 1, the issued
        ' option.
        Dim cbrd As String = Session.GetSetting(Settings.ReportsOptions.ChequeDateType, Settings.ChequeDateType.Received)
        If cbrd = Settings.ChequeDateType.Received Then
            rdgrpChequeDateType.SelectedIndex = 0
        Else
            rdgrpChequeDateType.SelectedIndex = 1
        End If

        cb = Session.GetSetting(Settings.ReportsOptions.GetAccountsCheques, "0")
        If cb = "1" Then
            tsCheckChequeDate.IsOn = True
        Else
            tsCheckChequeDate.IsOn = False
        End If

        cb = Session.GetSetting(Settings.ReportsOptions.PrintTypeInTitles, "0")
        If cb = "1" Then
            tsPrintTypeInTitles.IsOn = True
        Else
            tsPrintTypeInTitles.IsOn = False
        End If

        ' Both item lists are cleared before refilling, so loading again does not duplicate
        ' accounts.
        cmbAccounts.Properties.Items.Clear()
        RepositoryItemImageComboBoxAccount.Items.Clear()

        Dim acConts = Accounts.GetAccounts(Session.UserConnection.ConnectionString, False)

        ' Value 0 is the "all accounts" entry. The calculate button and the account handler treat
        ' an EditValue of 0 as no single account chosen. This entry is added only to cmbAccounts
        ' and not to the repository item used in the grid.
        Dim im As New ImageComboBoxItem
        im.Description = "Todo"
        im.Value = 0
        cmbAccounts.Properties.Items.Add(im)
        For i = 0 To acConts.Count - 1
            ' The same ImageComboBoxItem instance is added to both the filter combo and the grid
            ' repository item, so each account has the same description and id in both places.
            im = New ImageComboBoxItem
            im.Description = acConts(i).Name
            im.Value = acConts(i).Id
            cmbAccounts.Properties.Items.Add(im)
            RepositoryItemImageComboBoxAccount.Items.Add(im)
        Next

        ' Starting at 0 means the first calculation covers all accounts unless the user chooses a
        ' group or an account.
        cmbAccounts.EditValue = 0


        GroupSelector1.LoadData(True, False, 0, False)
        ' When only one group exists, the group selector is hidden. The calculate button's check
        ' of lciGroup.Visible then sends the report down the account or all-accounts scope.
        If GroupSelector1.GetGroupsCount = 1 Then
            lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        Dim whichCalendarIsActive As String = Session.GetSetting(Settings.LocalizationOptions.CalendarType, "0")
        If whichCalendarIsActive = "1" Then
            ' Under calendar type "1", the last saved start date is used, falling back to the
            ' CurrentDate setting when none has been saved. Other calendar types always start from
            ' CurrentDate.
            PersianDatePicker1.PersianText.Text = Session.GetSetting(Settings.ReportsOptions.ReportPreviousDate, Session.GetSetting("CurrentDate", ""))
        Else
            PersianDatePicker1.PersianText.Text = Session.GetSetting("CurrentDate", "")
        End If
        ' Persistence in the gated handlers is enabled only here, after every control has received
        ' its stored value.
        _freezeControls = False

    End Sub

    ''' <summary>
    ''' Saves the new expenses grouping index as a string and clears the old results, because the
    ''' grouping changes the shape of the grid rows.
    ''' </summary>
    Private Sub cmbGroupExpensesBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroupExpensesBy.SelectedIndexChanged

        If _freezeControls Then Return

        Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalanceExpensesGroupBy, CStr(cmbGroupExpensesBy.SelectedIndex), SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
        Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
        ClearResultData()

    End Sub


    ''' <summary>
    ''' Writes the window state under the current user's registry key: either the maximized marker
    ''' or the size as width*height, for example "1024*768".
    ''' </summary>
    Private Sub rptTarazMali_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it if it does not exist, and the Using block
        ' closes it after writing.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyEssentials.WhereToStore)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue(KeyEssentials.WindowState, KeyEssentials.WindowStateMaximized)
            Else
                key.SetValue(KeyEssentials.WindowState, String.Format("{0}*{1}", Me.Width, Me.Height))
            End If
        End Using

    End Sub

    ''' <summary>
    ''' This handler does not check _freezeControls, so it also runs when Load sets EditValue to 0,
    ''' and it always clears results.
    ''' </summary>
    Private Sub cmbAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccounts.SelectedIndexChanged
        ' A single account excludes group mode. The group is reset to 0, the items for previous
        ' balances and obligations are hidden, and the account-info option is switched off and
        ' disabled.
        If cmbAccounts.EditValue > 0 Then
            GroupSelector1.EditValue = 0
            lcgMotalebat.Visibility = LayoutVisibility.Never
            lciExtraPaidBefore.Visibility = LayoutVisibility.Never
            lciExtraPaid.Visibility = LayoutVisibility.Never
            lciObligationsBefore.Visibility = LayoutVisibility.Never
            lciObligationsRemained.Visibility = LayoutVisibility.Never
            tsWithAccountsInfo.IsOn = False
            lciWithAccountsInfo.Enabled = False
        Else
            lcgMotalebat.Visibility = LayoutVisibility.Always
            lciExtraPaidBefore.Visibility = LayoutVisibility.Always
            lciExtraPaid.Visibility = LayoutVisibility.Always
            lciObligationsBefore.Visibility = LayoutVisibility.Always
            lciObligationsRemained.Visibility = LayoutVisibility.Always

            ' Returning to all accounts re-enables the account-info option only when detailed
            ' printing is on, which matches the rule in tsWithAdditionalInfo_Toggled.
            If tsWithAdditionalInfo.IsOn = True Then
                lciWithAccountsInfo.Enabled = True
            End If
        End If

        ClearResultData()

    End Sub

    ''' <summary>
    ''' Saves the dues grouping the same way as the expenses grouping and clears the old results.
    ''' </summary>
    Private Sub cmbGroupDuesBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroupDuesBy.SelectedIndexChanged
        If _freezeControls Then Return

        Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalanceDuesGroupBy, CStr(cmbGroupDuesBy.SelectedIndex), SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
        Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
        ClearResultData()
    End Sub
    ''' <summary>
    ''' The setting is saved only after Load has finished, but the cheque labels are updated on
    ''' every change. This keeps the captions correct for the index Load restores.
    ''' </summary>
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If _freezeControls = False Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Access.Settings.SetSettingValue(Settings.ReportsOptions.ChequeDateType, Settings.ChequeDateType.Received, SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Settings.ReportsOptions.ChequeDateType, Settings.ChequeDateType.Issued, SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            End If
            Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
            ClearResultData()
        End If

        ' Index 0 and index 1 each get their own pair of captions for the received and issued
        ' cheque boxes.
        If rdgrpChequeDateType.SelectedIndex = 0 Then
            lciRecCheques.Text = "Cheques otorgados"
            lciIssuedCheques.Text = "Cheques pagados"
        Else
            lciRecCheques.Text = "Cheques recibidos"
            lciIssuedCheques.Text = "Cheques emitidos"
        End If

    End Sub
    ''' <summary>
    ''' The summary group is shown only when detailed printing is on. Turning it off also forces the
    ''' account-info toggle off and disables it, because account info depends on the detailed view.
    ''' </summary>
    Private Sub tsWithAdditionalInfo_Toggled(sender As Object, e As EventArgs) Handles tsWithAdditionalInfo.Toggled
        If _freezeControls = False Then
            If tsWithAdditionalInfo.IsOn = True Then
                Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintWithDetails, "1", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintWithDetails, "0", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            End If
            Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
        End If
        If tsWithAdditionalInfo.IsOn = True Then
            lcgSummary.Visibility = LayoutVisibility.Always
            lciWithAccountsInfo.Enabled = True
        Else
            lcgSummary.Visibility = LayoutVisibility.Never
            ' This change raises tsWithAccountsInfo_Toggled, which saves "0" for that setting when
            ' not frozen and clears the results.
            tsWithAccountsInfo.IsOn = False
            lciWithAccountsInfo.Enabled = False
        End If

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The cheque boxes are shown only while the cheque-date check is off.
    ''' GroupSelector1_EditValueChanged follows the same rule when it restores the cheque group.
    ''' </summary>
    Private Sub tsCheckChequeDate_Toggled(sender As Object, e As EventArgs) Handles tsCheckChequeDate.Toggled
        If _freezeControls = False Then
            If tsCheckChequeDate.IsOn = True Then
                Access.Settings.SetSettingValue(Settings.ReportsOptions.GetAccountsCheques, "1", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Settings.ReportsOptions.GetAccountsCheques, "0", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            End If
            Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
            ClearResultData()
        End If
        If tsCheckChequeDate.IsOn = False Then
            lcgCheques.Visibility = LayoutVisibility.Always
        Else
            lcgCheques.Visibility = LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' The end date is passed as the second date to the report. Changing it makes the shown totals
    ''' stale, so they are cleared.
    ''' </summary>
    Private Sub PersianDatePicker2_DateChanged(sender As Object, e As EventArgs) Handles PersianDatePicker2.DateChanged
        ClearResultData()
    End Sub
    ''' <summary>
    ''' The start date is passed as the first date and is the one saved as ReportPreviousDate after
    ''' a calculation.
    ''' </summary>
    Private Sub PersianDatePicker1_DateChanged(sender As Object, e As EventArgs) Handles PersianDatePicker1.DateChanged
        ClearResultData()
    End Sub
    ''' <summary>
    ''' Group mode needs a group id above 0 and more than one group. In that mode the account filter
    ''' resets to 0 and is disabled, and the cheque and extra-paid items are hidden. The group
    ''' captions are swapped in, and the first button of the total-in box is hidden.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        If GroupSelector1.EditValue > 0 And GroupSelector1.GetGroupsCount > 1 Then
            cmbAccounts.EditValue = 0
            lcgCheques.Visibility = LayoutVisibility.Never
            lciExtraPaidBefore.Visibility = LayoutVisibility.Never
            lciExtraPaid.Visibility = LayoutVisibility.Never

            lciAccounts.Enabled = False
            lcgAmalkard.Text = "خلاصه عملکرد گروه انتخاب شده به تفکیک اشخاص"
            lcgBefore.Text = "مانده گذشته گروه انتخاب شده"
            txtAllInAmount.Properties.Buttons(0).Visible = False
        Else
            ' When leaving group mode, the cheque group reappears only if the cheque-date check is
            ' off, so this handler does not override tsCheckChequeDate_Toggled.
            If tsCheckChequeDate.IsOn = False Then
                lcgCheques.Visibility = LayoutVisibility.Always
            End If

            lciExtraPaidBefore.Visibility = LayoutVisibility.Always
            lciExtraPaid.Visibility = LayoutVisibility.Always

            lciAccounts.Enabled = True
            lcgAmalkard.Text = "خلاصه عملکرد از تاریخ شروع به تفکیک اشخاص"
            lcgBefore.Text = "مانده گذشته"
            txtAllInAmount.Properties.Buttons(0).Visible = True
        End If

        ClearResultData()
    End Sub
    ''' <summary>
    ''' Showing account info also enables the disabled-accounts option. Hiding it disables that
    ''' option, because only the all-accounts report call uses either toggle.
    ''' </summary>
    Private Sub tsWithAccountsInfo_Toggled(sender As Object, e As EventArgs) Handles tsWithAccountsInfo.Toggled
        If _freezeControls = False Then
            If tsWithAccountsInfo.IsOn = True Then
                Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintWithAccountsInfo, "1", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintWithAccountsInfo, "0", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
            End If
            Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
        End If

        If tsWithAccountsInfo.IsOn = True Then
            lcgAccountsInfo.Visibility = LayoutVisibility.Always
            lcgWithDisabledAccounts.Enabled = True
        Else
            lcgAccountsInfo.Visibility = LayoutVisibility.Never
            lcgWithDisabledAccounts.Enabled = False
        End If
        ClearResultData()
    End Sub

    ''' <summary>
    ''' Only saves the setting and clears results. The toggle's value is read when the all-accounts
    ''' report is built.
    ''' </summary>
    Private Sub tsWithDisabledAccounts_Toggled(sender As Object, e As EventArgs) Handles tsWithDisabledAccounts.Toggled

        If _freezeControls Then Return

        If tsWithDisabledAccounts.IsOn = True Then
            Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintDisabledAccounts, "1", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
        Else
            Access.Settings.SetSettingValue(Settings.ReportsOptions.FinancialBalancePrintDisabledAccounts, "0", SettingTypes.KeepingLastState, Session.UserConnection.ConnectionString)
        End If
        Session.SettingValues = Access.Settings.GetAllSettingValues(Session.UserConnection.ConnectionString)
        ClearResultData()
    End Sub

    ''' <summary>
    ''' Unbinds both grids, removes the added balance summary and empties every summary text box.
    ''' Each filter handler calls it, so nothing from a previous calculation stays visible after a
    ''' filter changes.
    ''' </summary>
    Private Sub ClearResultData()

        grdResult.DataSource = Nothing
        grdAccountsInfo.DataSource = Nothing

        ' Only the custom balance line at index 1 is removed, leaving the column's own summary at
        ' index 0 in place for the next calculation.
        If colOutPaid.Summary.Count > 1 Then
            colOutPaid.Summary.RemoveAt(1)
        End If
        txtAllInAmount.Text = ""
        txtAllOutAmount.Text = ""
        txtUnknownPayments.Text = ""
        txtExtraPaidBefore.Text = ""
        txtExtraPaid.Text = ""
        txtDiscountsRegged.Text = ""
        txtRecCheques.Text = ""
        txtIssuedCheques.Text = ""
        txtSummaryRec.Text = ""
        txtSummaryRemained.Text = ""
        txtObligationsBefore.Text = ""
        txtObligationsRemained.Text = ""
        txtStockBefore.Text = ""
        txtStockRemained.Text = ""

    End Sub

End Class
