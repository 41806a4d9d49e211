' Sets up a cost report window: filter controls are loaded from per-user stored settings, the
' account list is filled, and then either a search runs at once with values assigned before
' loading or the start date is taken from stored settings or the earliest transaction date. Each
' switch, radio and group-by handler saves its change with Settings.SetSettingValue for
' SessionInfo.UserId and reloads the AllSettings cache. Most of these handlers, and most plain
' filter handlers, also empty the result grid so old rows do not stay beside new filters. Some
' handlers keep related controls consistent: period index 6 shows the date pickers, cheque-date
' filtering locks the paid period, and paid statuses 3 and 7 rearrange the date filters. On
' closing, the window state or size is written to the current user's registry.
Imports Microsoft.Win32
Imports Persia
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Utility
Imports Zenrerix.Core.Access


Partial Public Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Guards the settings handlers. While it is True they skip the write, the cache reload and any
    ''' grid clear. rptHazineh_Load sets it False after its Try block, so it is reset even when
    ''' loading fails.
    ''' </summary>
    Private m_flagLoadingSetting As Boolean

    ''' <summary>
    ''' Order matters here. Switches are set from stored settings first, then lists are filled and
    ''' PrepareControls runs, and only then are the preselection values applied. Those values
    ''' therefore override the stored ones before btnSearch is clicked.
    ''' </summary>
    Private Sub rptHazineh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Load setting, show ID & Auto filter row
            If ReadSetting(DBKey.ShowAutoFilterRow, FilterRowValue.Hidden) = FilterRowValue.Shown Then
                GridView1.OptionsView.ShowAutoFilterRow = True
            Else
                GridView1.OptionsView.ShowAutoFilterRow = False
            End If
            Dim tempval As String = ReadSetting(DBKey.ChequeDate, OnOffSwitch.OFF)
            If tempval = OnOffSwitch.ON Then
                tsCheckChequeDate.IsOn = True
            Else
                tsCheckChequeDate.IsOn = False
            End If
            '
            tempval = ReadSetting(DBKey.ChequeDateType, ChequeDateKind.DueDate)
            If tempval = ChequeDateKind.DueDate Then
                rdgrpChequeDateType.SelectedIndex = 0
            Else
                rdgrpChequeDateType.SelectedIndex = 1
            End If

            tempval = ReadSetting(DBKey.UseCostDuration, OnOffSwitch.OFF)
            ' This check has no Else branch, so a stored OFF leaves tsBaseOnDuration as the
            ' designer set it.
            If tempval = OnOffSwitch.ON Then
                tsBaseOnDuration.IsOn = True
            End If
            '
            tempval = ReadSetting(DBKey.WithTopGroup, OnOffSwitch.OFF)
            If tempval = OnOffSwitch.ON Then
                tsWithTopGroup.IsOn = True
            Else
                tsWithTopGroup.IsOn = False
            End If
            '
            tempval = ReadSetting(DBKey.WithSubGroup, OnOffSwitch.OFF)
            If tempval = OnOffSwitch.ON Then
                tsWithGroup.IsOn = True
            Else
                tsWithGroup.IsOn = False
            End If
            '
            tempval = ReadSetting(DBKey.GroupBy, OnOffSwitch.OFF)
            If tempval = OnOffSwitch.ON Then
                tsGroupBy.IsOn = True
            Else
                tsGroupBy.IsOn = False
            End If
            '
            cmbGroupBy.SelectedIndex = ReadSetting(DBKey.CostGroupBy, 3)
            '
            tempval = ReadSetting(DBKey.CostShowID, OnOffSwitch.ON)
            If tempval = OnOffSwitch.ON Then
                tsShowID.IsOn = True
            Else
                tsShowID.IsOn = False
            End If

            'Load data (Group Account, ...)
            GroupSelector1.LoadData(True, False, 0, True)
            'cmbAccounts
            cmbAccounts.Properties.Items.Clear()
            ' The combo is emptied above before the fixed items and the accounts are added, so
            ' items are not duplicated if this runs again.
            Dim accounts As List(Of Core.Access.Account) = Core.Access.Accounts.GetAccounts(CurrentDB.ConnectionString, False)
            Dim ii As Integer
            ' The first item's Value 0 is what EditValue = 0 below selects by default.
            ii = cmbAccounts.Properties.Items.Add(New ImageComboBoxItem With {.Description = "همه", .Value = 0})
            ii = cmbAccounts.Properties.Items.Add(New ImageComboBoxItem(">   بدون خزانه", "4662"))

            ' Accounts follow the two fixed items in the order GetAccounts returns them, each
            ' keyed by its Id.
            For idx As Integer = 0 To accounts.Count - 1
                Dim i As New ImageComboBoxItem With {.Description = accounts(idx).Name, .Value = accounts(idx).Id}
                Dim c As ImageComboBoxItem = i
                cmbAccounts.Properties.Items.Add(c)
            Next
            cmbAccounts.EditValue = 0
            ContractorSelector1.LoadData()
            PrepareControls()
            ' This branch applies the preselection fields, from CostDateFrom down to
            ' preSelectedCostKinds, and then presses btnSearch, so the form opens with results.
            If SearchAtLoad = True Then
                ' Both ends must be non-empty. Index 6 is the custom range, and
                ' cmbPeriod_SelectedIndexChanged shows its From and To pickers.
                If CostDateFrom <> "" And CostDateTo <> "" Then
                    cmbPeriod.SelectedIndex = 6
                    PersianDatePickerFrom.PersianText.Text = CostDateFrom
                    PersianDatePickerTo.PersianText.Text = CostDateTo
                End If
                ' A payStatus of None leaves the status combo unchanged.
                If payStatus <> Zenrerix.Core.PayStatus.None Then
                    ' The enum is converted with CByte, the same form
                    ' cmbPaidPeriod_SelectedIndexChanged uses when it compares and assigns this
                    ' combo's value.
                    cmbPaidStatus.EditValue = CByte(payStatus)
                End If
                If PaidDateFrom <> "" And PaidDateTo <> "" Then
                    cmbPaidPeriod.SelectedIndex = 6
                    PersianDatePickerPaidFrom.PersianText.Text = PaidDateFrom
                    PersianDatePickerPaidTo.PersianText.Text = PaidDateTo
                End If
                ' Zero or a negative id means no preselection, so the selector keeps what LoadData
                ' left.
                If preselectedContractor > 0 Then
                    ContractorSelector1.EditValue = preselectedContractor
                End If
                If preselectedGroup > 0 Then
                    GroupSelector1.EditValue = preselectedGroup
                End If
                If TurnOnCheque = True Then
                    tsCheckChequeDate.IsOn = True
                    ' An unpaid cheque filters on index 0, which the radio handler saves as
                    ' DueDate. Any other status uses index 1, which is saved as DoneDate.
                    If chequeStatus = Core.ChequeStatus.UnPaid Then
                        rdgrpChequeDateType.SelectedIndex = 0
                    Else
                        rdgrpChequeDateType.SelectedIndex = 1
                    End If
                Else
                    tsCheckChequeDate.IsOn = False
                End If
                ' This assignment always runs. With preselectedAccount 0 it selects the first
                ' fixed item, and LoadCostKinds gets False as its first argument; a positive
                ' account passes True.
                cmbAccounts.EditValue = preselectedAccount
                If preselectedAccount > 0 Then
                    MultiCostKindSelector1.LoadCostKinds(True, True)
                Else
                    MultiCostKindSelector1.LoadCostKinds(False, True)
                End If

                ' When SearchAtLoad is True, callers must assign both lists, even as empty lists.
                ' A Nothing list throws here, the Catch shows it, and the automatic search
                ' never runs.
                If preSelectedCostTypes.Count > 0 Or preSelectedCostKinds.Count > 0 Then
                    MultiCostKindSelector1.SelectCostTypeAndKind(preSelectedCostTypes, preSelectedCostKinds)
                End If
                ' PerformClick raises btnSearch's Click handler, so the search uses every value
                ' set above.
                btnSearch.PerformClick()
            Else
                ' Without a preselection, both LoadCostKinds arguments are False and the start
                ' date comes from settings or from the database.
                MultiCostKindSelector1.LoadCostKinds(False, False)
                tempval = ReadSetting(DBKey.RememberLastDate, OnOffSwitch.OFF)
                If tempval = OnOffSwitch.ON Then
                    ' VB evaluates the fallback argument before ReadSetting is called, so
                    ' GetMinimumTransactionDate queries the database even when a last date is
                    ' stored. That query is given the To picker's current text.
                    PersianDatePickerFrom.PersianText.Text = ReadSetting(DBKey.LastCostDateFrom, Core.Access.Database.GetMinimumTransactionDate(PersianDatePickerTo.PersianText.Text, CurrentDB))
                Else
                    PersianDatePickerFrom.PersianText.Text = Core.Access.Database.GetMinimumTransactionDate(PersianDatePickerTo.PersianText.Text, CurrentDB)
                End If
                ' The paid range starts where the cost range starts; PersianDatePickerPaidTo is
                ' not set here.
                PersianDatePickerPaidFrom.PersianText.Text = PersianDatePickerFrom.PersianText.Text
            End If
        Catch ex As Exception
            ' Any failure above ends here and skips the remaining Try steps. The message fills the
            ' error-getting-records format with the daily-cost name and the exception text.
            XtraMessageBox.Show(System.String.Format(rsglbErrorGetRecords, rsglbDailyCost, ex.Message), rsglbErrGEeneralCaptin, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        m_flagLoadingSetting = False
    End Sub
    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Save form top tab user settings
    ''' </summary>
    Private Sub tsWithTopGroup_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsWithTopGroup.Toggled
        If m_flagLoadingSetting = False Then
            If tsWithTopGroup.IsOn Then
                ' The setting is written for the session user, then AllSettings is reloaded so the
                ' cached copy matches what was written. The other settings handlers below follow
                ' the same write-then-reload pattern.
                Core.Access.Settings.SetSettingValue(DBKey.WithTopGroup, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.WithTopGroup, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
        End If
    End Sub
    Private Sub tsWithGroup_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsWithGroup.Toggled
        If m_flagLoadingSetting = False Then
            If tsWithGroup.IsOn Then
                Core.Access.Settings.SetSettingValue(DBKey.WithSubGroup, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.WithSubGroup, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
        End If
    End Sub
    Private Sub tsCheckChequeDate_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        If m_flagLoadingSetting = False Then
            If tsCheckChequeDate.IsOn Then
                Core.Access.Settings.SetSettingValue(DBKey.ChequeDate, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.ChequeDate, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            ' Emptying the grid forces a new search, because rows already shown were built with
            ' the old cheque-date mode.
            Me.GridView1_Clear()
        End If
        ' This block sits outside the loading guard, so it also runs when rptHazineh_Load sets the
        ' switch. Cheque-date filtering pins the paid period to index 6, the custom range, and
        ' locks it until the switch goes off.
        If tsCheckChequeDate.IsOn = True Then
            cmbPaidPeriod.SelectedIndex = 6
            cmbPaidPeriod.ReadOnly = True
        Else
            cmbPaidPeriod.ReadOnly = False
        End If
        ' The cheque date type choice can be used only while cheque-date filtering is on.
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub

    Private Sub tsGroupBy_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsGroupBy.Toggled
        If m_flagLoadingSetting = False Then
            If tsGroupBy.IsOn Then
                Core.Access.Settings.SetSettingValue(DBKey.GroupBy, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.GroupBy, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            Me.GridView1_Clear()
        End If
        ' These two lines are outside the loading guard. Grouping enables the group-kind choice
        ' and disables the Show ID switch; turning grouping off reverses both.
        lciGroupByKind.Enabled = tsGroupBy.IsOn
        lciShowID.Enabled = Not (tsGroupBy.IsOn)
    End Sub
    Private Sub rptHazineh_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = System.Windows.Forms.FormWindowState.Maximized Then
            ' ReportWinState holds either "Maximized" or the size as width,height; a 1200 by 800
            ' window stores "1200,800". CreateSubKey opens the key if it exists and creates it
            ' otherwise.
            Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\SAP\Settings")
            rk.SetValue("ReportWinState", "Maximized")
            rk.Close()
        Else
            Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\SAP\Settings")
            rk.SetValue("ReportWinState", String.Format("{0},{1}", Me.Width, Me.Height))
            rk.Close()
        End If
    End Sub
    Private Sub cmbPaidStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaidStatus.SelectedIndexChanged
        ' Status 3 sets paid period index 7, and cmbPaidPeriod_SelectedIndexChanged answers by
        ' hiding the paid pickers; the paid period row is hidden too. Switching the cheque switch
        ' off fires tsCheckChequeDate_Toggled, which makes cmbPaidPeriod editable again.
        If cmbPaidStatus.EditValue = 3 Then     'تسویه از پرداختی ملک
            cmbPaidPeriod.SelectedIndex = 7
            lciPaidPeriod.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            tsCheckChequeDate.IsOn = False
        Else
            lciPaidPeriod.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        ' Status 7 fixes both ranges. Grouping is switched off, which fires tsGroupBy_Toggled and
        ' enables Show ID. The cost range runs from the earliest transaction date to the current
        ' To date, the paid range copies it, and these controls stay locked until another status
        ' is chosen.
        If cmbPaidStatus.EditValue = 7 Then
            tsGroupBy.IsOn = False
            lciGroupBy.Enabled = False
            cmbPeriod.SelectedIndex = 6
            lciPeriod.Enabled = False
            PersianDatePickerFrom.PersianText.Text = Core.Access.Database.GetMinimumTransactionDate(PersianDatePickerTo.PersianText.Text, CurrentDB)
            lciFromDate.Enabled = False
            cmbPaidPeriod.SelectedIndex = 6
            lciPaidPeriod.Enabled = False
            lciPaidFrom.Enabled = False
            lciPaidTo.Enabled = False
            PersianDatePickerPaidFrom.PersianText.Text = PersianDatePickerFrom.PersianText.Text

            ' The cost To picker stays editable. PersianDatePickerTo_DateChanged copies each new
            ' To date into the paid range while status 7 is selected.
            PersianDatePickerPaidTo.PersianText.Text = PersianDatePickerTo.PersianText.Text

        Else
            ' Leaving status 7 enables the controls again but keeps the dates and period indexes
            ' it set.
            lciGroupBy.Enabled = True
            lciPeriod.Enabled = True
            lciFromDate.Enabled = True
            lciPaidFrom.Enabled = True
            lciPaidTo.Enabled = True
            lciPaidPeriod.Enabled = True
        End If
    End Sub

    Private Sub rdgrpChequeDateType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If m_flagLoadingSetting = False Then
            ' Index 0 is saved as DueDate and index 1 as DoneDate, the same mapping
            ' rptHazineh_Load uses when it reads the setting back.
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Core.Access.Settings.SetSettingValue(DBKey.ChequeDateType, ChequeDateKind.DueDate, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.ChequeDateType, ChequeDateKind.DoneDate, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            Me.GridView1_Clear()
        End If
    End Sub
    Private Sub GridView1_Clear()
        ' Dropping the data source empties the grid, so results built from older filters are not
        ' left on screen.
        grdResult.DataSource = Nothing
    End Sub

    Private Sub PersianDatePickerFrom_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerFrom.DateChanged
        GridView1_Clear()
    End Sub

    Private Sub PersianDatePickerTo_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerTo.DateChanged
        GridView1_Clear()
        ' This keeps the paid end date tied to the cost end date while status 7 has locked the
        ' paid pickers.
        If cmbPaidStatus.EditValue = 7 Then
            PersianDatePickerPaidTo.PersianText.Text = PersianDatePickerTo.PersianText.Text
        End If
    End Sub
    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
        GridView1_Clear()
    End Sub
    Private Sub ContractorSelector1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        GridView1_Clear()
    End Sub
    Private Sub cmbPaidStatus_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaidStatus.EditValueChanged
        GridView1_Clear()
    End Sub
    Private Sub tsShowID_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsShowID.Toggled
        If m_flagLoadingSetting = False Then
            If tsShowID.IsOn Then
                Core.Access.Settings.SetSettingValue(DBKey.CostShowID, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.CostShowID, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            Me.GridView1_Clear()
        End If
    End Sub
    Private Sub tsShowSelector_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsShowSelector.Toggled
        ' Multi-select is a view option only; it is not saved and does not clear the results.
        If tsShowSelector.IsOn Then
            GridView1.OptionsSelection.MultiSelect = True
        Else
            GridView1.OptionsSelection.MultiSelect = False
        End If
    End Sub
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        GridView1_Clear()
    End Sub

    Private Sub cmbGroupBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGroupBy.SelectedIndexChanged
        If m_flagLoadingSetting = False Then
            ' The index itself is saved, and rptHazineh_Load assigns it straight back to
            ' SelectedIndex.
            Core.Access.Settings.SetSettingValue(DBKey.CostGroupBy, cmbGroupBy.SelectedIndex, SessionInfo.UserId, CurrentDB.ConnectionString)
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            Me.GridView1_Clear()
        End If
    End Sub

    Private Sub PersianDatePickerPaid_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        GridView1_Clear()
    End Sub

    Private Sub cmbPeriod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPeriod.SelectedIndexChanged
        ' Only index 6, the custom range, shows the date pickers; every other index hides them.
        If cmbPeriod.SelectedIndex = 6 Then
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub cmbPaidPeriod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaidPeriod.SelectedIndexChanged
        If cmbPaidPeriod.SelectedIndex = 6 Then
            lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ' BaddebtPaid stays selected only with paid period index 7 or higher; choosing any index
        ' from 0 to 6 switches the status to Paid. Status 3 sets index 7, so this check does not
        ' undo it.
        If cmbPaidPeriod.SelectedIndex < 7 And cmbPaidStatus.EditValue = CByte(Core.PayStatus.BaddebtPaid) Then cmbPaidStatus.EditValue = CByte(Core.PayStatus.Paid)
    End Sub

    Private Sub tsBaseOnDuration_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBaseOnDuration.Toggled
        If m_flagLoadingSetting = False Then
            If tsBaseOnDuration.IsOn Then
                Core.Access.Settings.SetSettingValue(DBKey.UseCostDuration, OnOffSwitch.ON, SessionInfo.UserId, CurrentDB.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(DBKey.UseCostDuration, OnOffSwitch.OFF, SessionInfo.UserId, CurrentDB.ConnectionString)
            End If
            AllSettings = Core.Access.Settings.GetAllSettingValues(CurrentDB.ConnectionString)
            Me.GridView1_Clear()
        End If
    End Sub

    Private Sub MultiCostKindSelector1_SelectedItemsChanged() Handles MultiCostKindSelector1.SelectedItemsChanged
        GridView1_Clear()
    End Sub

    Private Sub DropDownButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownButtonPrint.Click
        ShowPreviewOrPrintDailyCostReport(False)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' The export runs only when the dialog returns OK. It writes the grid control's content as
        ' an .xlsx file to the chosen path.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If

    End Sub
End Class
