' Restores the form's print options from stored settings on load, saves them again as the user
' changes them, and drives the two row grids that feed printing. Load sets LoadingSettings to True
' while it fills the controls. The Toggled and CheckedChanged handlers share that flag: while it
' is True they only update layout and skip writing. Once it is False, each change calls
' Settings.SetSettingValue with Configuration.k.UserId and then reloads
' Configuration.l.LastReadSettings. cmbDueFor picks the grid: index 0 works on GridView2 and any
' other index on GridView1, and the select, deselect, debit-select and print buttons follow the
' same split. Load can itself click btnCreateList, the selection buttons and btnPrint to print a
' preselected person or unit.
Imports Zenrerix.Core.Access
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.BarCode
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.CollectionClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.RelationClasses
Imports Zenrerix.Core.Utility
Imports Zenrerix.Reports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        ' Index 0 of cmbDueFor stands for GridView2 everywhere on this form, which matches the
        ' MainView chosen in cmbDueFor_SelectedIndexChanged. The select-all therefore acts on the
        ' grid currently shown.
        If (cmbDueFor.SelectedIndex = 0) Then
            GridView2.SelectAll()
        Else
            GridView1.SelectAll()
        End If
    End Sub

    Private Sub btnDeselectAll_Click(sender As Object, e As EventArgs) Handles btnDeselectAll.Click
        If (cmbDueFor.SelectedIndex = 0) Then
            GridView2.ClearSelection()

        Else
            GridView1.ClearSelection()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Each check looks only at the grid that cmbDueFor makes active, so rows selected in the
        ' other view do not count. With nothing selected, a message is shown and CreateGhabz is
        ' not reached.
        If (cmbDueFor.SelectedIndex > 0 And GridView1.SelectedRowsCount = 0) Then
            XtraMessageBox.Show(Configuration.i.hh(49187), Configuration.i.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If (cmbDueFor.SelectedIndex = 0 And GridView2.SelectedRowsCount = 0) Then
            XtraMessageBox.Show(Configuration.i.hh(49244), Configuration.i.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The custom title is written only while its checkbox is on. LastReadSettings is then reloaded from the
        ' database so it matches before the bill is created.
        If chkUseCustomTitle.Checked Then
          Settings.SetSettingValue(Configuration.i.hh(49303), Me.txtCustomTitle.Text, Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
          Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
        ' Reached only when the active grid has at least one selected row. By this point the
        ' custom title, if its checkbox is on, is already written and the settings cache
        ' refreshed.
        CreateGhabz("")
    End Sub

    Private Sub optGhabzCharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' While this flag is True, the handlers fired by the assignments below see LoadingSettings
        ' and do not write each value back to the database. Their layout updates, such as enabling
        ' option groups, still run.
        Me.LoadingSettings = True
            ' The same pattern repeats for every switch and checkbox below. SettingValue receives
            ' a key and a second value, which is hh(14471) or hh(14568) depending on the key. The
            ' control is turned on only when the returned text equals hh(14471) exactly; any other
            ' text turns it off.
            Dim str As String = Configuration.l.SettingValue(Configuration.i.hh(49356), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then tsDecreaseCashierFromDebit.IsOn = True Else tsDecreaseCashierFromDebit.IsOn = False
            str = Configuration.l.SettingValue(Configuration.i.hh(49435), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsWithEmptyUnits.IsOn = True Else tsWithEmptyUnits.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49494), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkUseCustomTitle.Checked = True Else chkUseCustomTitle.Checked = False

            ' Text settings are copied as returned, with an empty string as the second argument.
            txtCustomTitle.Text = Configuration.l.SettingValue(Configuration.i.hh(49303), "")

            str = Configuration.l.SettingValue(Configuration.i.hh(49553), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then tsPrintChargeCalcKind.IsOn = True Else tsPrintChargeCalcKind.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49622), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then tsPrintExpenseList.IsOn = True Else tsPrintExpenseList.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49685), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsPrintUnitAssets.IsOn = True Else tsPrintUnitAssets.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49746), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then chkDontPrintExpenseWhenIsZero.Checked = True Else chkDontPrintExpenseWhenIsZero.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49861), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then chkPrintCostFullName.Checked = True Else chkPrintCostFullName.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(49958), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkPrintExpensePeriod.Checked = True Else chkPrintExpensePeriod.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50057), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then chkSameCostsAsOne.Checked = True Else chkSameCostsAsOne.Checked = False

            ' SelectedIndex is assigned straight from the returned string, which relies on VB's
            ' implicit conversion. A stored value that cannot be converted to an integer makes
            ' this assignment throw.
            cmbGroupExpensesBy.SelectedIndex = Configuration.l.SettingValue(Configuration.i.hh(50148), Configuration.i.hh(50241))

            str = Configuration.l.SettingValue(Configuration.i.hh(50244), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkPrintCostComment.Checked = True Else chkPrintCostComment.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50307), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then tsPrintDuesList.IsOn = True Else tsPrintDuesList.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50364), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then chkPrintJariDues.Checked = True Else chkPrintJariDues.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50433), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then chkPrintOtherCharges.Checked = True Else chkPrintOtherCharges.Checked = False


            str = Configuration.l.SettingValue(Configuration.i.hh(50498), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkPrintDuesSeparately.Checked = True Else chkPrintDuesSeparately.Checked = False


            str = Configuration.l.SettingValue(Configuration.i.hh(50567), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkSeparatePersonsDues.Checked = True Else chkSeparatePersonsDues.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50636), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkPrintOldDuesAsSummary.Checked = True Else chkPrintOldDuesAsSummary.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50709), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkPrintDuesDeadlineDate.Checked = True Else chkPrintDuesDeadlineDate.Checked = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50782), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsPrintIncomeList.IsOn = True Else tsPrintIncomeList.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50843), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsPrintDiscounts.IsOn = True Else tsPrintDiscounts.IsOn = False

            str = Configuration.l.SettingValue(Configuration.i.hh(50902), Configuration.i.hh(14471))
            If str = Configuration.i.hh(14471) Then tsPrintComment.IsOn = True Else tsPrintComment.IsOn = False

            ' Setting cmbDueFor here fires its SelectedIndexChanged handler. That swaps the grid
            ' view and the enabled items, but the flag stops the index from being saved again.
            cmbDueFor.SelectedIndex = Configuration.l.SettingValue(Configuration.i.hh(50957), "0")
            MemoExEditComment.Text = Configuration.l.SettingValue(Configuration.i.hh(47133), "")

            str = Configuration.l.SettingValue(Configuration.i.hh(51000), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsPrintEkhtar.IsOn = True Else tsPrintEkhtar.IsOn = False
            str = Configuration.l.SettingValue(Configuration.i.hh(51053), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then tsPrintOwnerInfo.IsOn = True Else tsPrintOwnerInfo.IsOn = False
            MemoExEditEkhtar.Text = Configuration.l.SettingValue(Configuration.i.hh(51112), "")
            ' EditValue receives the stored text; btnSaveEkhtar later writes it back with CStr.
            CalcEditEkhtar.EditValue = Configuration.l.SettingValue(Configuration.i.hh(51149), Configuration.i.hh(7209))
            str = Configuration.l.SettingValue(Configuration.i.hh(51190), Configuration.i.hh(14568))
            If str = Configuration.i.hh(14471) Then chkShowFormerlyPersonsDues.Checked = True Else chkShowFormerlyPersonsDues.Checked = False

        Me.GroupSelector1.LoadData(True, True, 0, False)

        ' str is reused for the hh(20497) setting and keeps that value for the later checks in
        ' this method. When it equals hh(14471), the month list is replaced by twelve hh names and
        ' cmbDueFor is forced to index 2.
        str = Configuration.l.SettingValue(Configuration.i.hh(20497), Configuration.i.hh(14568))
        If str = Configuration.i.hh(14471) Then
            cmbMonth.Properties.Items.Clear()
            cmbMonth.Properties.Items.AddRange(New String() {Configuration.i.hh(51267), Configuration.i.hh(51276), Configuration.i.hh(51283), Configuration.i.hh(51304), Configuration.i.hh(51327), Configuration.i.hh(51352), Configuration.i.hh(51377), Configuration.i.hh(51384), Configuration.i.hh(51395), Configuration.i.hh(51406), Configuration.i.hh(51415), Configuration.i.hh(51434)})
            ' Index 2 is the same value that cmbDueFor_SelectedIndexChanged substitutes for index
            ' 0 in this mode.
            Me.cmbDueFor.SelectedIndex = 2
        End If

        ' An empty result sends the code to today's date; otherwise the year and month come from
        ' this string.
        Dim lastinsertedchargeforyearmonthquery As String = Dues.GetLastInsertedMonthlyCharge(Configuration.l.Connection.ConnectionString)
        If lastinsertedchargeforyearmonthquery = "" Then
            If str = Configuration.i.hh(14471) Then
                ' HijriCalendar.GetMonth returns 1 to 12, so subtracting one gives an index into
                ' the twelve names loaded above; for example, month 9 selects index 8.
                Dim hijriCalendar As New Globalization.HijriCalendar
                txtYear.Text = hijriCalendar.GetYear(Date.Today)
                cmbMonth.SelectedIndex = hijriCalendar.GetMonth(Date.Today) - 1
            Else
                Dim todayDate As DateTime = Today
                ' The year is the first four characters of today's Persian date formatted with
                ' hh(51451), converted to Latin digits.
                txtYear.Text = Persia.PersianWord.ConvertToLatinNumber(Persia.Calendar.ConvertToPersian(todayDate).ToString(Configuration.i.hh(51451)).Substring(0, 4))

                ' The month is the text between the first and last hh(47002) separators. With
                ' separators at positions 4 and 7 (firstSeparator = 4, lastSeparator = 7), this
                ' reads Substring(5, 2), and month 7 becomes index 6.
                Dim lastSeparator As Integer = Persia.Calendar.ConvertToPersian(todayDate).ToString(Configuration.i.hh(51451)).LastIndexOf(Configuration.i.hh(47002))
                Dim firstSeparator As Integer = Persia.Calendar.ConvertToPersian(todayDate).ToString(Configuration.i.hh(51451)).IndexOf(Configuration.i.hh(47002))
                cmbMonth.SelectedIndex = CDbl(Persia.PersianWord.ConvertToLatinNumber(Persia.Calendar.ConvertToPersian(todayDate).ToString(Configuration.i.hh(51451)).Substring(firstSeparator + 1, lastSeparator - firstSeparator - 1))) - 1
            End If
        Else
            ' The first four characters are the year and the two characters starting at position 5
            ' are the month. For example, "07" there becomes 7, and index 6 is selected.
            txtYear.Text = lastinsertedchargeforyearmonthquery.Substring(0, 4)
            cmbMonth.SelectedIndex = Convert.ToInt32(lastinsertedchargeforyearmonthquery.Substring(5, 2)) - 1
        End If
        ' yearmon is set to hh(51472) whichever branch chose the year and month.
        yearmon = Configuration.i.hh(51472)

        ' The flag is cleared before the preselection steps below. Their changes, such as
        ' cmbDueFor becoming 1 or 0, are therefore saved as the user's setting.
        Me.LoadingSettings = False
        ' With a preselected person, the form switches to the GridView1 list, rebuilds it through
        ' btnCreateList, and clears any selection. It then selects the matching rows and prints
        ' them without user input.
        If preselectedperson > 0 Then
            Me.cmbDueFor.SelectedIndex = 1
            Me.btnCreateList.PerformClick()
            Me.btnDeselectAll.PerformClick()
            Dim rowHandle As Integer
            For rowHandle = 0 To GridView1.RowCount - 1
                ' Every row whose hh(187) column equals preselectedperson is selected, so more
                ' than one row can be printed. If none match, btnPrint shows its empty-selection
                ' message.
                If GridView1.GetRowCellValue(rowHandle, Configuration.i.hh(187)) = preselectedperson Then Me.GridView1.SelectRow(rowHandle)
            Next
            Me.btnPrint.PerformClick()
        End If

        ' The unit path runs independently of the person path above, so both can print when both
        ' values are set.
        If preselectedunit = "" Then Exit Sub
        ' In the hh(20497) mode, cmbDueFor index 0 is redirected to 2, so the GridView2 unit path
        ' cannot be used and stops here.
        If str = Configuration.i.hh(14471) Then Exit Sub
        Me.cmbDueFor.SelectedIndex = 0
        Me.btnCreateList.PerformClick()
        Me.btnDeselectAll.PerformClick()
        ' Rows are matched on the hh(4932) column of GridView2, the grid tied to index 0.
        For rowHandle As Integer = 0 To GridView2.RowCount - 1
            If GridView2.GetRowCellValue(rowHandle, Configuration.i.hh(4932)) = preselectedunit Then Me.GridView2.SelectRow(rowHandle)
        Next
        Me.btnPrint.PerformClick()

    End Sub

    Private Sub tsPrintExpenseList_Toggled(sender As Object, e As EventArgs) Handles tsPrintExpenseList.Toggled
        ' The option group follows the switch even during loading, because this line is outside
        ' the LoadingSettings check.
        lcgExpenseOptions.Enabled = Me.tsPrintExpenseList.IsOn
        If Me.LoadingSettings = False Then
            If Me.tsPrintExpenseList.IsOn Then
                ' Writes the key that Load reads into this switch, storing hh(14471) for on and
                ' hh(14568) for off, so the choice returns the next time the form opens.
                Settings.SetSettingValue(Configuration.i.hh(49622), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(49622), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            ' Every saved setting is followed by a full reload of LastReadSettings, so values read later come
            ' from the database.
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub btnSelectAllPersonsWithDebit_Click(sender As Object, e As EventArgs) Handles btnSelectAllPersonsWithDebit.Click
        ' Clearing the active grid first means that only rows meeting the debit test stay
        ' selected.
        Me.btnDeselectAll.PerformClick()
        Dim rowHandle As Integer

        If cmbDueFor.SelectedIndex = 0 Then
            For rowHandle = 0 To GridView2.RowCount - 1
                ' A GridView2 row is selected when its hh(40652) value is above zero. Otherwise,
                ' hh(40695) gets a second chance.
                If GridView2.GetRowCellValue(rowHandle, Configuration.i.hh(40652)) > 0 Then
                    GridView2.SelectRow(rowHandle)
                Else
                    ' The DBNull test guards the numeric comparison on the next line, which is
                    ' only made for rows with a value in hh(40695).
                    If Not IsDBNull(GridView2.GetRowCellValue(rowHandle, Configuration.i.hh(40695))) Then
                        If GridView2.GetRowCellValue(rowHandle, Configuration.i.hh(40695)) > 0 Then
                            GridView2.SelectRow(rowHandle)
                        End If
                    End If
                End If
            Next
        Else
            For rowHandle = 0 To GridView1.RowCount - 1
                ' GridView1 rows are judged on the single column hh(40303).
                If GridView1.GetRowCellValue(rowHandle, Configuration.i.hh(40303)) > 0 Then GridView1.SelectRow(rowHandle)
            Next

        End If
    End Sub

    Private Sub tsDecreaseCashierFromDebit_Toggled(sender As Object, e As EventArgs) Handles tsDecreaseCashierFromDebit.Toggled
        If Me.LoadingSettings = False Then
            If Me.tsDecreaseCashierFromDebit.IsOn = True Then
                ' Uses the same key, hh(49356), that Load reads with hh(14471) as its second
                ' argument.
                Settings.SetSettingValue(Configuration.i.hh(49356), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(49356), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub tsWithEmptyUnits_Toggled(sender As Object, e As EventArgs) Handles tsWithEmptyUnits.Toggled
        If Me.LoadingSettings = False Then
            If Me.tsWithEmptyUnits.IsOn = True Then
                ' Key hh(49435) matches the Load read that sets tsWithEmptyUnits.
                Settings.SetSettingValue(Configuration.i.hh(49435), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(49435), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub tsPrintIncomeList_Toggled(sender As Object, e As EventArgs) Handles tsPrintIncomeList.Toggled
        If Me.LoadingSettings = False Then
            If Me.tsPrintIncomeList.IsOn = True Then
                ' Key hh(50782) matches the Load read that sets tsPrintIncomeList.
                Settings.SetSettingValue(Configuration.i.hh(50782), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(50782), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub tsPrintComment_Toggled(sender As Object, e As EventArgs) Handles tsPrintComment.Toggled
        If Me.LoadingSettings = False Then
            If Me.tsPrintComment.IsOn = True Then
                ' Key hh(50902) matches the Load read that sets tsPrintComment.
                Settings.SetSettingValue(Configuration.i.hh(50902), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(50902), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
        ' Runs after the save and also while loading, so lcgComment always follows the switch.
        lcgComment.Enabled = Me.tsPrintComment.IsOn
    End Sub

    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        ' Both grid views write this same label: the hh(51487) prefix followed by the count. With
        ' three rows selected, the text ends in "3".
        Me.lblUnitsCount4Print.Text = Configuration.i.hh(51487) & Me.GridView1.SelectedRowsCount.ToString
    End Sub

    Private Sub ClearDataset1()
        ' Only the first table of DataSet1 is emptied. The cmbDueFor handler calls this so that
        ' rows built for one grid do not remain when the other view takes over.
        DataSet1.Tables(0).Clear()
    End Sub

    Private Sub cmbDueFor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDueFor.SelectedIndexChanged
    Dim str As String = Configuration.l.SettingValue(Configuration.i.hh(20497), Configuration.i.hh(14568))
    ' In the hh(20497) mode, index 0 is not allowed.
    If str = Configuration.i.hh(14471) Then
      If Me.cmbDueFor.SelectedIndex = 0 Then
        ' Assigning the index raises this handler again, and the nested call does the layout work
        ' and saving for index 2. Exit Sub stops this outer call from continuing with the old
        ' value 0.
        Me.cmbDueFor.SelectedIndex = 2
        Exit Sub
      End If
    End If

    ' These items are usable only for the GridView2 case at index 0, while lciPrintDispensedIncome
    ' is usable only for the other indexes.
    Me.lciShowFormerlyPersonsDues.Enabled = (Me.cmbDueFor.SelectedIndex = 0)
    Me.lciPrintDispensedIncome.Enabled = (Me.cmbDueFor.SelectedIndex <> 0)

    Me.lciPrintOwnerInfo.Enabled = (Me.cmbDueFor.SelectedIndex = 0)
    ' chkPrintDuesSeparately_CheckedChanged also sets lciSeparatePersonsDues.Enabled, so whichever
    ' of the two handlers runs last decides its state.
    Me.lciSeparatePersonsDues.Enabled = (Me.cmbDueFor.SelectedIndex = 0)
    ' The data is cleared before MainView is swapped, so the newly shown view starts empty until a
    ' list is built again.
    ClearDataset1()

    If Me.cmbDueFor.SelectedIndex = 0 Then
      Me.GridControl1.MainView = GridView2
    Else
      Me.GridControl1.MainView = GridView1
    End If

    If Me.LoadingSettings = False Then
        ' The index is stored as text; Load reads it back and assigns it to SelectedIndex.
        Settings.SetSettingValue(Configuration.i.hh(50957), CStr(Me.cmbDueFor.SelectedIndex), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
    End Sub

  Private Sub tsShowOwnerDuesForTenant_Toggled(sender As Object, e As EventArgs) Handles tsShowOwnerDuesForTenant.Toggled
    If Me.LoadingSettings = False Then
        If Me.tsShowOwnerDuesForTenant.IsOn = True Then
            ' Stores hh(14471) or hh(14568) under hh(51558) for this switch.
            Settings.SetSettingValue(Configuration.i.hh(51558), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(51558), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

  Private Sub tsShowTenantDuesForOwner_Toggled(sender As Object, e As EventArgs) Handles tsShowTenantDuesForOwner.Toggled
    If Me.LoadingSettings = False Then
        If Me.tsShowTenantDuesForOwner.IsOn = True Then
            ' Stores hh(14471) or hh(14568) under hh(51633) for this switch.
            Settings.SetSettingValue(Configuration.i.hh(51633), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(51633), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

    Private Sub tsPrintDuesList_Toggled(sender As Object, e As EventArgs) Handles tsPrintDuesList.Toggled
        ' lcgDuesOptions follows the switch even during loading, before the LoadingSettings check.
        lcgDuesOptions.Enabled = Me.tsPrintDuesList.IsOn
        If Me.LoadingSettings = False Then
            If Me.tsPrintDuesList.IsOn Then
                Settings.SetSettingValue(Configuration.i.hh(50307), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(50307), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub chkPrintDuesSeparately_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrintDuesSeparately.CheckedChanged
        If Me.LoadingSettings = False Then
            If Me.chkPrintDuesSeparately.Checked Then
                ' Key hh(50498) matches the Load read that sets chkPrintDuesSeparately.
                Settings.SetSettingValue(Configuration.i.hh(50498), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(Configuration.i.hh(50498), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
            End If
            Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        End If
        ' Runs even while loading. Printing dues separately disables the separate-persons option,
        ' so the two cannot be chosen together from the form.
        lciSeparatePersonsDues.Enabled = Not Me.chkPrintDuesSeparately.Checked
    End Sub

  Private Sub chkPrintJariDues_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrintJariDues.CheckedChanged
    If Me.LoadingSettings = False Then
        If Me.chkPrintJariDues.Checked Then
            ' Key hh(50364) matches the Load read that sets chkPrintJariDues.
            Settings.SetSettingValue(Configuration.i.hh(50364), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(50364), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

  Private Sub chkPrintOtherCharges_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrintOtherCharges.CheckedChanged
    If Me.LoadingSettings = False Then
        If Me.chkPrintOtherCharges.Checked Then
            ' Key hh(50433) matches the Load read that sets chkPrintOtherCharges.
            Settings.SetSettingValue(Configuration.i.hh(50433), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(50433), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

  Private Sub tsPrintChargeCalcKind_Toggled(sender As Object, e As EventArgs) Handles tsPrintChargeCalcKind.Toggled
    If Me.LoadingSettings = False Then
        If Me.tsPrintChargeCalcKind.IsOn = True Then
            ' Key hh(49553) matches the Load read that sets tsPrintChargeCalcKind.
            Settings.SetSettingValue(Configuration.i.hh(49553), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(49553), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

  Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
    ' Same label as GridView1_SelectionChanged, so it shows the count for whichever view last
    ' changed its selection.
    Me.lblUnitsCount4Print.Text = Configuration.i.hh(51487) & Me.GridView2.SelectedRowsCount.ToString
  End Sub

  Private Sub MemoExEditComment_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditComment.ButtonClick
    ' Only the editor button at index 0 saves the comment; any other button does nothing here.
    If e.Button.Index = 0 Then
      Try
          ' The memo text is stored under hh(47133), the key Load reads into MemoExEditComment.
          Settings.SetSettingValue(Configuration.i.hh(47133), Me.MemoExEditComment.Text, Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
          Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        XtraMessageBox.Show(Configuration.i.hh(51708), Configuration.i.hh(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
      Catch ex As Exception
        ' Any failure in the save or reload is shown as the hh(1811) format filled with hh(1922)
        ' and the exception message; it is not rethrown.
        XtraMessageBox.Show(String.Format(Configuration.i.hh(1811), Configuration.i.hh(1922), ex.Message), Configuration.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try
    End If
  End Sub

  Private Sub tsPrintEkhtar_Toggled(sender As Object, e As EventArgs) Handles tsPrintEkhtar.Toggled
    If Me.LoadingSettings = False Then
        If Me.tsPrintEkhtar.IsOn = True Then
            ' Key hh(51000) matches the Load read that sets tsPrintEkhtar.
            Settings.SetSettingValue(Configuration.i.hh(51000), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(51000), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
    ' lcgPrintEkhtar follows the switch after the save, and also while loading.
    lcgPrintEkhtar.Enabled = Me.tsPrintEkhtar.IsOn
  End Sub

  ''' <summary>
  ''' The warning text and the number are saved together, then LastReadSettings is reloaded once. If the first
  ''' write succeeds and a later step throws, the text stays saved while the error is shown.
  ''' </summary>
  Private Sub btnSaveEkhtar_Click(sender As Object, e As EventArgs) Handles btnSaveEkhtar.Click
    Try
        Settings.SetSettingValue(Configuration.i.hh(51112), Me.MemoExEditEkhtar.Text, Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Settings.SetSettingValue(Configuration.i.hh(51149), CStr(Me.CalcEditEkhtar.EditValue), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
        ' The confirmation appears only after both writes and the reload have returned without
        ' throwing.
        XtraMessageBox.Show(Configuration.i.hh(51766), Configuration.i.hh(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    Catch ex As Exception
        XtraMessageBox.Show(String.Format(Configuration.i.hh(1811), Configuration.i.hh(1922), ex.Message), Configuration.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Try
  End Sub

  Private Sub tsPrintOwnerInfo_Toggled(sender As Object, e As EventArgs) Handles tsPrintOwnerInfo.Toggled
    If Me.LoadingSettings = False Then
        If Me.tsPrintOwnerInfo.IsOn = True Then
            ' Key hh(51053) matches the Load read that sets tsPrintOwnerInfo, which cmbDueFor
            ' enables only at index 0.
            Settings.SetSettingValue(Configuration.i.hh(51053), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(51053), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub

  Private Sub chkPrintOldDuesAsSummary_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrintOldDuesAsSummary.CheckedChanged
    If Me.LoadingSettings = False Then
        If Me.chkPrintOldDuesAsSummary.Checked Then
            ' Key hh(50636) matches the Load read that sets chkPrintOldDuesAsSummary.
            Settings.SetSettingValue(Configuration.i.hh(50636), Configuration.i.hh(14471), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        Else
            Settings.SetSettingValue(Configuration.i.hh(50636), Configuration.i.hh(14568), Configuration.k.UserId, Configuration.l.Connection.ConnectionString)
        End If
        Configuration.l.LastReadSettings = Settings.GetAllSettingValues(Configuration.l.Connection.ConnectionString)
    End If
  End Sub


  End Class
