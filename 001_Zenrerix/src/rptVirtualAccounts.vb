' Shows a report of virtual-account totals, filtered by a Persian date range, a group and a
' cheque-date mode. The filters and view preferences persist through the shared settings store and
' the per-user registry. Changing any filter empties the grid, so results only appear after the
' calculate button is pressed again. From the focused row the user can open the dues or costs
' report with the same filters already set. Child forms restore their size from the registry
' string that each form's closing handler writes.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Microsoft.Win32

Public Class rptVirtualAccounts
    ''' <summary>
    ''' Stays True until the Load handler has finished. Load sets the toggle and radio group from
    ''' saved settings, and this flag stops those changes from being written straight back to the
    ''' settings store or clearing the grid.
    ''' </summary>
    Dim blnStartLoading As Boolean = True

    ''' <summary>
    ''' Runs the report with the current filters and binds the result to the grid. Any exception is
    ''' shown to the user instead of being raised, and the wait dialog is closed on both paths.
    ''' </summary>
    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        Dim wait = New DevExpress.Utils.WaitDialogForm("... لطفا صبر نمایید", gstrReportSearchingText)
        Try
            ' With the switch off, the mode is Passed. With it on, radio index 0 selects the
            ' cheque date and any other index selects the receive date. The dues and costs
            ' handlers use the same mapping when they open their forms.
            Dim ChequeStatus As Core.ChequeStatus
            If tsCheckChequeDate.IsOn = False Then
                ChequeStatus = Core.ChequeStatus.Passed
            Else
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    ChequeStatus = Core.ChequeStatus.CheckChequeDate
                Else
                    ChequeStatus = Core.ChequeStatus.CheckChequeReceiveDate
                End If
            End If
            ' The grid is emptied before the query runs, so a failed query leaves a blank grid
            ' rather than the previous results.
            SetNonConvertGrid2BlankData()
            Dim a = Core.Access.VirtualAccounts.Report(PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text,
                                                       GroupSelector1.EditValue, ChequeStatus, gConnection.ConnectionString)

            grdResult.DataSource = a
            GridView1.BestFitColumns()
            Dim SettingValue As String = LoadSetting("report_grid", "خیر")
            ' When the report_grid setting holds the yes value, the start date just used is saved
            ' under AutoFitVirtualAccounts. Load reads it back as the default start date, and the
            ' global settings cache is then refreshed so later reads see the new value.
            If SettingValue = "بلی" Then
                Core.Access.Settings.SetSettingValue("AutoFitVirtualAccounts", PersianDatePicker1.PersianText.Text,
                                                     gintUserID, gConnection.ConnectionString)
                gAllSettings = Core.Access.Settings.GetAllSettingValues(gConnection.ConnectionString)
            End If
        Catch ex As Exception
            ' The wait dialog is hidden before the error box appears so it does not cover the
            ' message. It is still closed after the Try block.
            wait.Hide()
            Dim dr = XtraMessageBox.Show(String.Format(gstrMsgErrOccured, gstrMsgPleaseReportToDeveloper, ex.Message), gstrMsgTitleError,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wait.Close()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Try
            ' Closes the shared global connection if it is open. Any error while closing is
            ' ignored so the form can still close.
            If gConnection.State = ConnectionState.Open Then gConnection.Close()
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' After loading, persists the cheque-switch choice, reloads the global settings cache and
    ''' clears the stale results. The date-type option group is enabled or disabled on every toggle,
    ''' including toggles made during Load.
    ''' </summary>
    Private Sub tsCheckChequeDate_Toggled(sender As System.Object, e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        If Not blnStartLoading Then
            If tsCheckChequeDate.IsOn = True Then
                Core.Access.Settings.SetSettingValue("TurnOnCheque", "بلی", gintUserID, gConnection.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue("TurnOnCheque", "خیر", gintUserID, gConnection.ConnectionString)
            End If
            gAllSettings = Core.Access.Settings.GetAllSettingValues(gConnection.ConnectionString)
            gAllSettings = Core.Access.Settings.GetAllSettingValues(gConnection.ConnectionString)
            SetNonConvertGrid2BlankData()
        End If
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub

    ''' <summary>
    ''' Persists the chosen cheque date type as that status's Text. Load compares against the same
    ''' Text to pick the radio index, so the two must stay consistent.
    ''' </summary>
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If blnStartLoading Then Exit Sub
        If rdgrpChequeDateType.SelectedIndex = 0 Then
            Core.Access.Settings.SetSettingValue("ChequeDate", Core.ChequeStatus.CheckChequeDate.Text, gintUserID, gConnection.ConnectionString)
        Else
            Core.Access.Settings.SetSettingValue("ChequeDate", Core.ChequeStatus.CheckChequeReceiveDate.Text, gintUserID, gConnection.ConnectionString)
        End If
        gAllSettings = Core.Access.Settings.GetAllSettingValues(gConnection.ConnectionString)
        SetNonConvertGrid2BlankData()
    End Sub


    Private Sub PersianDatePicker1_DateChanged(sender As Object, e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        SetNonConvertGrid2BlankData()
    End Sub

    Private Sub PersianDatePicker2_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        SetNonConvertGrid2BlankData()
    End Sub

    ''' <summary>
    ''' Called from every filter-change handler, so the grid never shows figures that do not match
    ''' the current filters.
    ''' </summary>
    Private Sub SetNonConvertGrid2BlankData()
        grdResult.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Saves the window layout under the form's name, either as "Maximized" or as "Width,Height"
    ''' (for example "1024,768"). The child-form handlers below parse this format back.
    ''' </summary>
    Private Sub rptVirtualAccounts_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(gstrRegistryRoot)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue(Me.Name, "Maximized")
            Else
                regKey.SetValue(Me.Name, String.Format("{0},{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub
    Private Sub rptVirtualAccounts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Turns on the grid's auto-filter row only when report_grid equals "best_fit".
        If LoadSetting("report_grid", "0") = "best_fit" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        Dim settingValue As String = LoadSetting("TurnOnCheque", "خیر")
        If settingValue = "بلی" Then
            tsCheckChequeDate.IsOn = True
        Else
            tsCheckChequeDate.IsOn = False
        End If
        ' If the stored ChequeDate is anything other than the cheque-date Text, including the
        ' receive-date Text, the second option is selected.
        settingValue = LoadSetting("ChequeDate", Core.ChequeStatus.CheckChequeDate.Text)

        If settingValue = Core.ChequeStatus.CheckChequeDate.Text Then
            rdgrpChequeDateType.SelectedIndex = 0
        Else
            rdgrpChequeDateType.SelectedIndex = 1
        End If

        settingValue = LoadSetting("report_grid", "خیر")
        If settingValue = "بلی" Then
            ' The minimum transaction date is computed as the argument in both branches. It
            ' becomes the start date unless report_grid holds the yes value and a saved
            ' AutoFitVirtualAccounts date exists.
            PersianDatePicker1.PersianText.Text = LoadSetting("AutoFitVirtualAccounts", Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, gConnection))
        Else
            PersianDatePicker1.PersianText.Text = Core.Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, gConnection)
        End If

        GroupSelector1.LoadData(True, False, 0, False)
        ' Cleared last, so the setting-driven control changes above do not trigger saves or grid
        ' clearing.
        blnStartLoading = False
    End Sub

    Private Sub btnManageVA_Click(sender As System.Object, e As System.EventArgs) Handles btnManageVA.Click
        Try
            Dim rpt As New mngVirtualAccounts()
            Dim SettingValue As String
            Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(gstrRegistryRoot)
                SettingValue = CStr(regKey.GetValue(rpt.Name))
            End Using
            ' A stored "Maximized" or a missing value (CStr of Nothing gives "") opens the form
            ' maximized. Otherwise "800,600" is split at the comma into Width 800 and Height 600.
            If SettingValue <> "Maximized" And SettingValue <> "" Then
                rpt.WindowState = FormWindowState.Normal
                rpt.Width = CType(SettingValue.Substring(0, SettingValue.IndexOf(",")), Integer)
                rpt.Height = CType(SettingValue.Substring(SettingValue.IndexOf(",") + 1), Integer)
            Else
                rpt.WindowState = FormWindowState.Maximized
            End If
            ' The form is shown modally and disposed once it closes. An exception from the call
            ' skips Dispose and goes to the error box.
            Dim a = rpt.ShowDialog()
            rpt.Dispose()
        Catch ex As Exception
            Dim dr = XtraMessageBox.Show(String.Format(gstrMsgErrOccured, gstrMsgPleaseReportToDeveloper, ex.Message), gstrMsgTitleError,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub RepositoryItemButtonEditDues_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles _
RepositoryItemButtonEditDues.ButtonClick
        Try
            ' Leaves silently if the user role fails the access check for code 15.
            If Core.Access.Security.GetAccess(A.k.UserRole, 15, gConnection.ConnectionString) = False Then Exit Sub
            ' Opens the dues report only when the focused row's increase column is positive. The
            ' row's virtual-account ID comes from the grdcold column.
            If GridView1.GetFocusedRowCellValue(grdcolInc) > 0 Then
                Dim SelectedVirtualID As Integer = GridView1.GetFocusedRowCellValue(grdcold)
                Dim f As New rptDues
                Dim SettingValue As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(gstrRegistryRoot)
                    SettingValue = CStr(key.GetValue(f.Name))
                End Using
                ' Unlike the manage handler, a missing or "Maximized" value leaves the form in its
                ' designed window state rather than maximizing it.
                If SettingValue <> "Maximized" And SettingValue <> "" Then
                    f.WindowState = FormWindowState.Normal
                    f.Width = CType(SettingValue.Substring(0, SettingValue.IndexOf(",")), Integer)
                    f.Height = CType(SettingValue.Substring(SettingValue.IndexOf(",") + 1), Integer)
                End If
                ' Hands over this report's date range, group and cheque mode as the dues report's
                ' preselected filters, with pay status set to ALL.
                f.preSelectedPaidDateStart = PersianDatePicker1.PersianText.Text
                f.preSelectedPaidDateFinish = PersianDatePicker2.PersianText.Text
                f.preSelectedPaidStatus = PayStatus.ALL
                f.preSelectedGroup = GroupSelector1.EditValue
                f.TurnChequeOn = tsCheckChequeDate.IsOn
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    f.chequeStatus = ChequeStatus.CheckChequeDate
                Else
                    f.chequeStatus = ChequeStatus.CheckChequeReceiveDate

                End If

                Dim SelectedValues = Access.VirtualAccounts.GetDuesTypeAndKind(SelectedVirtualID, gConnection.ConnectionString, False)
                Dim SelectedKindID As New List(Of Integer)
                Dim SelectedTypeID As New List(Of Integer)
                ' Splits the account's dues links into two lists. An entry with a positive kind ID
                ' counts as a kind, and any other entry counts by its type ID. For example, (type
                ' 3, kind 0) and (type 3, kind 7) give types [3] and kinds [7].
                For Each DDK In SelectedValues
                    If DDK.DuesKindID > 0 Then
                        SelectedKindID.Add(DDK.DuesKindID)
                    Else
                        SelectedTypeID.Add(DDK.DuesTypeID)
                    End If
                Next
                f.preSelectedDuesTypes = SelectedTypeID
                f.preSelectedDuesKinds = SelectedKindID
                Dim a = f.ShowDialog
                f.Dispose()
            End If
        Catch ex As Exception
            Dim dr = XtraMessageBox.Show(String.Format(gstrMsgErrOccured, gstrMsgPleaseReportToDeveloper, ex.Message), gstrMsgTitleError,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub RepositoryItemButtonEditCosts_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles _
RepositoryItemButtonEditCosts.ButtonClick
        Try
            ' Same flow as the dues handler, but it checks access code 21, requires a positive
            ' decrease column, and opens the costs report.
            If Core.Access.Security.GetAccess(A.k.UserRole, 21, gConnection.ConnectionString) = False Then Exit Sub
            If GridView1.GetFocusedRowCellValue(grdcolDec) > 0 Then
                Dim SelectedVirtualID As Integer = GridView1.GetFocusedRowCellValue(grdcold)

                Dim f As New rptHazineh
                Dim SettingValue As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(gstrRegistryRoot)
                    SettingValue = CStr(key.GetValue(f.Name))
                End Using
                If SettingValue <> "Maximized" And SettingValue <> "" Then
                    f.WindowState = FormWindowState.Normal
                    f.Width = CType(SettingValue.Substring(0, SettingValue.IndexOf(",")), Integer)
                    f.Height = CType(SettingValue.Substring(SettingValue.IndexOf(",") + 1), Integer)
                End If
                f.payStatus = PayStatus.ALL
                f.preselectedGroup = GroupSelector1.EditValue
                f.PaidDateFrom = PersianDatePicker1.PersianText.Text
                f.PaidDateTo = PersianDatePicker2.PersianText.Text
                f.TurnOnCheque = tsCheckChequeDate.IsOn
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    f.chequeStatus = ChequeStatus.CheckChequeDate
                Else
                    f.chequeStatus = ChequeStatus.CheckChequeReceiveDate

                End If
                Dim SelectedValues = Access.VirtualAccounts.GetCostTypeAndKind(SelectedVirtualID, gConnection.ConnectionString, False)
                Dim SelectedKindID As New List(Of Integer)
                Dim SelectedTypeID As New List(Of Integer)
                ' Uses the same kind-over-type split as the dues handler, applied to the account's
                ' cost links.
                For Each DDK In SelectedValues
                    If DDK.CostKindID > 0 Then
                        SelectedKindID.Add(DDK.CostKindID)
                    Else
                        SelectedTypeID.Add(DDK.CostTypeID)
                    End If
                Next
                f.preSelectedCostTypes = SelectedTypeID
                f.preSelectedCostKinds = SelectedKindID
                ' Makes the costs form run its search as soon as it loads, using the preselected
                ' filters.
                f.SearchAtLoad = True
                f.ShowDialog()
                f.Dispose()
            End If
        Catch ex As Exception
            Dim dr = XtraMessageBox.Show(String.Format(gstrMsgErrOccured, gstrMsgPleaseReportToDeveloper, ex.Message), gstrMsgTitleError,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        SetNonConvertGrid2BlankData()
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        Try
            ' The print header is the form caption followed by the selected date range, formatted
            ' by the global range pattern.
            Dim strFilterSQL As String = Me.Text
            strFilterSQL &= String.Format(gstrReportRangeSQLDateformat, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            A.l.ShowPrintPreview(grdResult, strFilterSQL, 100, False)
        Catch ex As Exception
            Dim dr = XtraMessageBox.Show(String.Format(gstrMsgErrOccured, gstrMsgPleaseReportToDeveloper, ex.Message), gstrMsgTitleError,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Exports the grid's current rows to the .xlsx file the user picks. Cancelling the dialog
        ' does nothing, and unlike the other handlers, export errors are not caught here.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
