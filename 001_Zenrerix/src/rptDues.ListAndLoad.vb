' Turns the dues report form's filter choices (period, paid period, person, units, cheque status,
' aggregation, pay status and sort order) into one call to Dues.GetDuesAsDataTable, and binds the
' sorted result to the grid. btnList_Click adjusts the sort choice, runs ShowDuesInGrid and may
' save the chosen period as a setting. rptDues_Load either applies the preselected values passed
' to the form and clicks the list button itself, or restores the last saved period. The combo and
' toggle handlers here end with ClearGridResult, so the grid is emptied whenever one of those
' filters changes. Several handlers set SelectedIndex or EditValue on another combo, which also
' fires that combo's own handler.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.Reports
Imports Zenrerix.DALAccess

Imports Zenrerix.DALAccessDBSpecific
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Partial Public Class rptDues
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Index 6 is the custom range, the only choice that shows the from and to date pickers. The
    ''' ranges for indexes 0 to 5 are computed from the current time in ShowDuesInGrid.
    ''' </summary>
    Private Sub cmbPeriod_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbPeriod.SelectedIndexChanged
        If cmbPeriod.SelectedIndex = 6 Then
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
        ' A period change makes the rows on screen stale, so they are dropped until the list is
        ' run again.
        ClearGridResult()

    End Sub

    ''' <summary>
    ''' Gathers every filter from the form, queries the dues, sorts the table and rebinds the grid.
    ''' Any exception is caught and shown in a message box, so callers such as btnList_Click carry
    ''' on afterwards.
    ''' </summary>
    Private Sub ShowDuesInGrid()
        Dim objWait As New DevExpress.Utils.WaitDialogForm(SR.PleaseWait, Lang.Title_Information)
        Try
            Dim strFromDate As String = ""
            Dim strToDate As String = ""
            ' One captured time is used for both date ranges, so "today" stays the same in both
            ' even if the call runs past midnight.
            Dim currentTime As DateTime = Now
            ' Indexes 0 to 5 end today and start today, 7 days back, or 1, 3, 6 or 12 months back.
            ' For example, index 3 gives from = GetPersianDate(now minus three months) and to =
            ' GetPersianDate(now). Index 6 takes the picker text as typed. Any other index leaves
            ' both strings empty.
            Select Case Me.cmbPeriod.SelectedIndex
                Case 0
                    strFromDate = PersianTools.GetPersianDate(currentTime)
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 1
                    strFromDate = PersianTools.GetPersianDate(currentTime.AddDays(-7))
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 2
                    strFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-1))
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 3
                    strFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-3))
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 4
                    strFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-6))
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 5
                    strFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-12))
                    strToDate = PersianTools.GetPersianDate(currentTime)
                Case 6
                    strFromDate = Me.PersianDatePickerFrom.PersianText.Text
                    strToDate = Me.PersianDatePickerTo.PersianText.Text
            End Select


            Dim strPaidFromDate As String = ""
            Dim strPaidToDate As String = ""
            ' Same index scheme as the due period above, applied to the paid-date range and its
            ' own pair of pickers.
            Select Case Me.cmbPaidPeriod.SelectedIndex
                Case 0
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime)
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 1
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime.AddDays(-7))
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 2
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-1))
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 3
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-3))
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 4
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-6))
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 5
                    strPaidFromDate = PersianTools.GetPersianDate(currentTime.AddMonths(-12))
                    strPaidToDate = PersianTools.GetPersianDate(currentTime)
                Case 6
                    strPaidFromDate = Me.PersianDatePickerPaidFrom.PersianText.Text
                    strPaidToDate = Me.PersianDatePickerPaidTo.PersianText.Text
            End Select
            Dim list As New ArrayList


            ' Saved before rebinding so the cursor can go back to the same row position after the
            ' new table is loaded.
            Dim focusedRowHandle As Integer = grdviewDues.FocusedRowHandle

            Dim personID As Integer = 0
            ' A non-positive selector value means no person filter, and 0 is passed on for that.
            If Me.PersonSelector1.EditValue > 0 Then personID = Me.PersonSelector1.EditValue

            Dim unitIDs As New List(Of Integer)
            ' The unit list stays empty unless the multi-selector has a value. That value is
            ' assigned directly as the List(Of Integer) that the filter takes.
            If Not IsNothing(Me.MultiUnitSelector1.EditValue) Then
                unitIDs = Me.MultiUnitSelector1.EditValue
            End If


            ' The cheque switch chooses the cheque filter. When it is off, All is passed. When it
            ' is on, radio index 0 means only actual cheques and any other index means only cashed
            ' cheques.
            Dim selectedChequeStatus As ChequeStatus = ChequeStatus.All

            If Me.tsCheckChequeDate.IsOn Then
                If Me.rdgrpChequeDateType.SelectedIndex = 0 Then
                    selectedChequeStatus = ChequeStatus.OnlyActualCheques
                Else
                    selectedChequeStatus = ChequeStatus.OnlyCashedCheques
                End If
            End If
            ' Index 0 keeps the GroupByDue default, but aggregation is turned off then, because
            ' the query receives cmbAggregateType.SelectedIndex > 0 as its aggregate flag.
            Dim aggregateType As Zenrerix.Core.GroupByType = GroupByType.GroupByDue

            Select Case Me.cmbAggregateType.SelectedIndex
                Case 1
                    aggregateType = GroupByType.GroupByDue
                Case 2
                    aggregateType = GroupByType.GroupByFamily
                Case 3
                    aggregateType = GroupByType.GroupByIndividual
                Case 4
                    aggregateType = GroupByType.GroupByGroup
            End Select
            Dim srcDuesTypes As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems()
            Dim dtResult As DataTable
            ' Pay status 7 sends an empty due from-date and an empty paid from-date, so only the
            ' end dates limit the query. The end date defaults to today when it is empty, and the
            ' same end date serves as the paid-to date. Every other status uses both full ranges.
            If Me.cmbPayStatus.EditValue = 7 Then
                If strToDate = "" Then strToDate = zenrerix.core.PersianTools.GetPersianDate(currentTime)
                dtResult = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(personID, unitIDs, 0, "", strToDate, srcDuesTypes.SelectedDuesTypes, srcDuesTypes.SelectedDuesKinds, False, Me.cmbTopGroup.SelectedItem, Me.cmbGroup.SelectedItem, GroupSelector1.EditValue, 0), "", "", App.DBConnection.ConnectionString, True, True, Me.cmbAggregateType.SelectedIndex > 0, aggregateType, True, True, Me.chkGroupPerPerson.Checked, True, Me.cmbPayStatus.EditValue, "", strToDate, selectedChequeStatus, 0, True)
            Else
                dtResult = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(personID, unitIDs, 0, strFromDate, strToDate, srcDuesTypes.SelectedDuesTypes, srcDuesTypes.SelectedDuesKinds, False, Me.cmbTopGroup.SelectedItem, Me.cmbGroup.SelectedItem, GroupSelector1.EditValue, 0), "", "", App.DBConnection.ConnectionString, True, True, Me.cmbAggregateType.SelectedIndex > 0, aggregateType, True, True, Me.chkGroupPerPerson.Checked, True, Me.cmbPayStatus.EditValue, strPaidFromDate, strPaidToDate, selectedChequeStatus, 0, True)
            End If

            ' Each case assigns a sort expression to the default view, then copies it with
            ' ToTable, so the grid is bound to rows that are physically in that order. An index
            ' outside 0 to 7 leaves the query's own order.
            Select Case Me.cmbSortType.SelectedIndex
                Case 0

                    dtResult.DefaultView.Sort = SR.DCategoryName_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 1
                    dtResult.DefaultView.Sort = SR.UnitNo_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 2
                    dtResult.DefaultView.Sort = SR.PersonCode_Unit_Code_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 3
                    dtResult.DefaultView.Sort = SR.group_DCategoryName_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 4

                    dtResult.DefaultView.Sort = SR.PersonCode_D_DCategoryName_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 5

                    dtResult.DefaultView.Sort = SR.PersonCode_Due_Code
                    dtResult = dtResult.DefaultView.ToTable
                Case 6

                    dtResult.DefaultView.Sort = SR.group_Unitcode_due_code
                    dtResult = dtResult.DefaultView.ToTable

                Case 7

                    dtResult.DefaultView.Sort = SR.DueFor_UnitNo_Code
                    dtResult = dtResult.DefaultView.ToTable


            End Select
            grdResult.DataSource = dtResult
            grdviewDues.BestFitColumns()

            ' Puts the focus back on the saved handle. If the new table is shorter, the grid
            ' decides where the focus ends up.
            grdviewDues.FocusedRowHandle = focusedRowHandle


        Catch ex As Exception
            ' The wait dialog is hidden before the message box so it does not cover the error.
            objWait.Hide()
            ' An exception whose message equals this resource string gets a specific prompt to
            ' pick a cheque type instead of the generic error format.
            If ex.Message = SR.Cheque_status_not_selected Then
                Dim result As DialogResult = XtraMessageBox.Show(Lang.Please_select_type_of_cheque, Lang.Title_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                Dim result As DialogResult = XtraMessageBox.Show(String.Format(Lang.Message_Box_Error_Message_Format, Lang.Report_Dues, ex.Message), Lang.Title_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            End If
        End Try
        ' Runs on both the success and the error path, so the wait dialog is always closed when
        ' this method returns.
        objWait.Close()
    End Sub

    ''' <summary>
    ''' When aggregation is on, the sort choice is forced before listing. With per-person grouping,
    ''' indexes 0 and 1 become 2. Without it, indexes 0 to 3 become 5. For example, aggregate on,
    ''' per-person off, sort 1 → 5.
    ''' </summary>
    Private Sub btnList_Click(sender As System.Object, e As System.EventArgs) Handles btnList.Click
        If Me.cmbAggregateType.SelectedIndex > 0 Then
            If Me.chkGroupPerPerson.Checked Then
                If Me.cmbSortType.SelectedIndex < 2 Then
                    Me.cmbSortType.SelectedIndex = 2
                End If

            Else
                If Me.cmbSortType.SelectedIndex < 4 Then
                    Me.cmbSortType.SelectedIndex = 5
                End If

            End If
        End If

        ' Listing runs before the period is saved. ShowDuesInGrid handles its own errors, so the
        ' save below also happens after a failed query.
        ShowDuesInGrid()


        Dim strShowType As String = App.GetSettingValue(SR.Setting_Key_Last_Type_Dues_Register_Grid_Show, StringResources.GetString(14568))
        ' The period is saved only in period-select show mode. Indexes are stored as single
        ' digits, but the custom range (6) stores the from-date text instead. rptDues_Load depends
        ' on that: a value one character long is read back as an index, and anything longer as a
        ' custom from-date.
        If strShowType = SR.Value_Setting_Dues_Register_Grid_Period_Select Then

            Select Case Me.cmbPeriod.SelectedIndex
                Case 0
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 0, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 1
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 1, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 2
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 2, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 3
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 3, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 4
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 4, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 5
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 5, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 6
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, Me.PersianDatePickerFrom.PersianText.Text, Globals.IsAllUsers, App.DBConnection.ConnectionString)
                Case 7
                    Zenrerix.Core.Access.Settings.SetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, 7, Globals.IsAllUsers, App.DBConnection.ConnectionString)
            End Select
            ' Re-reads all setting values after the write and stores them.
            A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(App.DBConnection.ConnectionString)

        End If

    End Sub

    ''' <summary>
    ''' Group rows get a custom total equal to the first group summary item minus the second. For
    ''' example, 500 and 200 give 300. This depends on the order of GroupSummary, so reordering
    ''' those items changes the meaning of the result.
    ''' </summary>
    Private Sub grdviewDues_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles grdviewDues.CustomSummaryCalculate
        If e.IsGroupSummary Then
            Dim value_1 As Decimal = grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary.Item(0), DevExpress.XtraGrid.GridGroupSummaryItem))
            Dim value_2 As Decimal = grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary.Item(1), DevExpress.XtraGrid.GridGroupSummaryItem))
            e.TotalValue = value_1 - value_2
        End If

    End Sub

    ''' <summary>
    ''' Saves the window layout under the current user's registry key FormRegKey. CreateSubKey opens
    ''' the key or creates it. The value is a maximized marker, or otherwise "width,height", such as
    ''' "1024,768". Using disposes the key after the write.
    ''' </summary>
    Private Sub rptDues_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = System.Windows.Forms.FormWindowState.Maximized Then
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(FormRegKey)
                regKey.SetValue(RegKeyWindowState, SR.FormMaximized)
            End Using
        Else
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(FormRegKey)
                regKey.SetValue(RegKeyWindowState, String.Format("{0},{1}", Me.Width, Me.Height))
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Loads the lookups first, then chooses the filters. If preselected values were passed in, it
    ''' applies them and lists straight away. Otherwise it restores the last saved period or a
    ''' default start date. Errors are shown in a message box and the form stays open.
    ''' </summary>
    Private Sub rptDues_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Try
            ' The setting decides whether the grid's auto-filter row is shown.
            Dim showGridFilterAsset As String = App.GetSettingValue(SR.Setting_Key_ShowGridFilter, StringResources.GetString(15858))


            If showGridFilterAsset = SR.Value_Setting_ShowGridFilter_Show Then
                Me.grdviewDues.OptionsView.ShowAutoFilterRow = True
            Else
                Me.grdviewDues.OptionsView.ShowAutoFilterRow = False
            End If

            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, StringResources.GetString(3919), 0, 0, 0, False, PersonType.Unknown, True, PersonType.Unknown, True, False)
            MultiUnitSelector1.LoadData(0)
            Me.RepositoryItemSearchLookUpEditDueFor.DataSource = App.DuesForList
            GroupSelector1.LoadData(True, False, 0, False)
            ' With only one group available, the group selector is hidden because there is no
            ' choice to make.
            If GroupSelector1.GetGroupsCount = 1 Then
                Me.lciUnitsGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            MultiDuesKindSelector1.LoadDuesKinds()

            ' Setting each SelectedIndex below fires the period handlers, which show or hide the
            ' pickers and clear the grid before the list is run.
            If preSelectedMonth <> "" Or preSelectedPaidDateStart <> "" Or preSelectedDateFinish <> "" Then

                If preSelectedPaidStatus Then Me.cmbPayStatus.EditValue = CByte(preSelectedPaidStatus)
                ' A month value other than the fixed resource string becomes a custom range, from
                ' a fixed day suffix to the month's last day. GetDaysNumberOfMonth takes
                ' characters 0–3 as the year and 5–6 as the month, so this value must be at least
                ' seven characters long. The fixed resource value selects period index 7 instead.
                If preSelectedMonth <> "" Then
                    If preSelectedMonth <> StringResources.GetString(79840) Then
                        Me.PersianDatePickerFrom.PersianText.Text = preSelectedMonth & StringResources.GetString(47060)
                        Me.PersianDatePickerTo.PersianText.Text = preSelectedMonth & StringResources.GetString(47002) & zenrerix.core.Functions.GetDaysNumberOfMonth(preSelectedMonth.Substring(0, 4), preSelectedMonth.Substring(5, 2))
                        Me.cmbPeriod.SelectedIndex = 6
                    Else
                        Me.cmbPeriod.SelectedIndex = 7
                    End If
                End If
                If preSelectedPaidDateStart <> "" Then
                    Me.PersianDatePickerPaidFrom.PersianText.Text = preSelectedPaidDateStart
                    Me.cmbPaidPeriod.SelectedIndex = 6
                End If
                If preSelectedPaidDateFinish <> "" Then
                    Me.PersianDatePickerPaidTo.PersianText.Text = preSelectedPaidDateFinish
                    Me.cmbPaidPeriod.SelectedIndex = 6
                End If
                ' This runs after the month block, so an explicit end date (and a start date, if
                ' one is given) overrides the month's range.
                If preSelectedDateFinish <> "" Then
                    If preSelectedDateStart <> "" Then Me.PersianDatePickerFrom.PersianText.Text = preSelectedDateStart
                    Me.PersianDatePickerTo.PersianText.Text = preSelectedDateFinish
                    Me.cmbPeriod.SelectedIndex = 6
                End If
                ' The cheque switch is set before the radio group. rdgrpChequeDateType gets index
                ' 0 only for OnlyActualCheques, and index 1 for every other status.
                Me.tsCheckChequeDate.IsOn = TurnChequeOn
                If chequeStatus = ChequeStatus.OnlyActualCheques Then
                    Me.rdgrpChequeDateType.SelectedIndex = 0
                Else
                    Me.rdgrpChequeDateType.SelectedIndex = 1
                End If

                If preSelectedDuesTypes.Count > 0 Or preSelectedDuesKinds.Count > 0 Then
                    Me.MultiDuesKindSelector1.SelectDuesTypeAndKind(preSelectedDuesTypes, preSelectedDuesKinds)
                End If
                If preSelectedGroup > 0 Then
                    Me.GroupSelector1.EditValue = preSelectedGroup
                End If

                ' With the filters applied, the list button's handler runs the query, just as a
                ' user click would.
                Me.btnList.PerformClick()
            Else


                Dim strShowType As String = App.GetSettingValue(SR.Setting_Key_Last_Type_Dues_Register_Grid_Show, StringResources.GetString(14568))
                If strShowType = SR.Value_Setting_Dues_Register_Grid_Period_Select Then
                    Dim strLastTypeShow As String = App.GetSettingValue(SR.Setting_Key_Last_Period_Dues_Register_Grid_Show, StringResources.GetString(79847))
                    ' This reads back the value that btnList_Click saves: one character is a
                    ' period index, and a longer value is a custom from-date with index 6.
                    If strLastTypeShow.Length = 1 Then
                        Me.cmbPeriod.SelectedIndex = Convert.ToInt32(strLastTypeShow)
                    Else
                        Me.cmbPeriod.SelectedIndex = 6
                        Me.PersianDatePickerFrom.PersianText.Text = strLastTypeShow
                    End If
                Else
                    ' Outside period-select mode, the from-date starts at the earliest transaction
                    ' date found up to the current to-date.
                    Me.PersianDatePickerFrom.PersianText.Text = Zenrerix.Core.Access.Database.GetMinimumTransactionDate(Me.PersianDatePickerTo.PersianText.Text, App.DBConnection)

                End If
            End If


        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format(Lang.Message_Box_Error_Message_Format, Lang.Report_Dues, ex.Message), Lang.Title_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


    End Sub


    ''' <summary>
    ''' Rebuilds the sub-group combo whenever the top group changes. A fixed first item comes first,
    ''' then each distinct non-empty group of the dues kinds that belong to the selected top group.
    ''' The kinds are looked up for the first selected dues type, so at least one type must be
    ''' selected.
    ''' </summary>
    Private Sub cmbTopGroup_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbTopGroup.SelectedIndexChanged
        Me.cmbGroup.Properties.Items.Clear()
        Me.cmbGroup.SelectedIndex = -1
        If Me.cmbTopGroup.SelectedItem <> "" Then
            Dim intItemIndex As Integer = Me.cmbGroup.Properties.Items.Add(StringResources.GetString(13019))
            Dim srcDuesTypes As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems()
            Dim duesKindCollectionAll As List(Of DuesKind) = DuesKinds.GetDuesKinds(srcDuesTypes.SelectedDuesTypes(0), True, True, App.DBConnection.ConnectionString, Me.cmbTopGroup.SelectedItem, "")
            For Each ccDuesKind As Core.Access.DuesKind In duesKindCollectionAll
                If ccDuesKind.Group <> "" Then
                    ' IndexOf keeps each group name in the list only once, even when several dues
                    ' kinds share it.
                    If Me.cmbGroup.Properties.Items.IndexOf(ccDuesKind.Group) < 0 Then
                        Dim intItemIndex2 As Integer = Me.cmbGroup.Properties.Items.Add(ccDuesKind.Group)

                    End If
                End If
            Next
        End If
        ClearGridResult()
    End Sub
    ''' <summary>
    ''' Index 6 shows the paid-date pickers, just as cmbPeriod's handler does for the due dates.
    ''' </summary>
    Private Sub cmbPaidPeriod_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbPaidPeriod.SelectedIndexChanged
        If cmbPaidPeriod.SelectedIndex = 6 Then
            lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
        ' Any paid period below 7 turns pay status 4 into 6. That assignment also runs
        ' cmbPayStatus_SelectedIndexChanged.
        If cmbPaidPeriod.SelectedIndex < 7 And cmbPayStatus.EditValue = Convert.ToByte(4) Then
            cmbPayStatus.EditValue = Convert.ToByte(6)
        End If
        ClearGridResult()
    End Sub
    Private Sub cmbPayStatus_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbPayStatus.SelectedIndexChanged
        ' Statuses 3 and 5 hide the paid-date column. Every other status shows it again and puts
        ' the comment column at visible index 9.
        If cmbPayStatus.EditValue = 3 Or cmbPayStatus.EditValue = 5 Then
            colPaidDate.Visible = False
        Else
            colPaidDate.Visible = True
            colComment.VisibleIndex = 9
        End If
        ' Status 7 starts both from-dates at the earliest transaction date up to the current
        ' to-date and disables the from-date fields. This matches ShowDuesInGrid, which ignores
        ' the from-dates for that status.
        If cmbPayStatus.EditValue = 7 Then
            Me.PersianDatePickerFrom.PersianText.Text = zenrerix.core.Access.Database.GetMinimumTransactionDate(Me.PersianDatePickerTo.PersianText.Text, App.DBConnection)
            Me.PersianDatePickerPaidFrom.PersianText.Text = Me.PersianDatePickerFrom.PersianText.Text
            Me.lciFromDate.Enabled = False
            Me.lciPaidFrom.Enabled = False
        Else
            Me.lciFromDate.Enabled = True
            Me.lciPaidFrom.Enabled = True
        End If

        ClearGridResult()


    End Sub

    ''' <summary>
    ''' With the cheque switch on, the paid period is locked to the custom range (index 6), which
    ''' shows the paid pickers. Turning the switch off unlocks the combo but keeps the current
    ''' index.
    ''' </summary>
    Private Sub tsCheckChequeDate_Toggled(sender As Object, e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        Me.lciChequeDateType.Enabled = Me.tsCheckChequeDate.IsOn
        If Me.tsCheckChequeDate.IsOn Then
            Me.cmbPaidPeriod.SelectedIndex = 6
            Me.cmbPaidPeriod.ReadOnly = True
        Else

            Me.cmbPaidPeriod.ReadOnly = False
        End If
        ClearGridResult()
    End Sub

    ''' <summary>
    ''' Clearing the data source stops the grid from showing rows that no longer match the changed
    ''' filters.
    ''' </summary>
    Private Sub ClearGridResult()
        grdResult.DataSource = Nothing
    End Sub

End Class
