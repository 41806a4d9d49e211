' Lets the user pick persons by category, set a date range and cheque handling mode, and build a
' per-person financial summary that can be printed or exported to Excel. Changing the category
' combo loads persons into the selection grid and selects them all. The calculate button sends the
' selected person IDs, both date texts and the cheque mode to the reporting call and binds the
' returned table to the result grid. Load restores the option controls from stored settings, and
' their change handlers write them back; _initialSetup stops that write-back while Load sets them.
' Changing the debtor filter, either cheque option or either date unbinds the result grid, and
' closing stores the window size in the registry.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Microsoft.Win32

Public Class rptPersonsSummary
    ''' <summary>
    ''' Table returned by the last calculation; when the debtor filter is on, it has already had
    ''' rows with zero remaining dues removed.
    ''' </summary>
    Private PersonsDs As DataTable
    ''' <summary>
    ''' Person list for the current category; it feeds the selection grid that the calculation reads
    ''' IDs from.
    ''' </summary>
    Private detailsDt As DataTable
    ''' <summary>
    ''' True until Load finishes, so handlers raised by Load's own assignments skip saving settings
    ''' and clearing results.
    ''' </summary>
    Private _initialSetup As Boolean = True
    Public Sub New()

        ' این فراخوانی برای طراح فرم ضروری است.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Needs at least one selected person; otherwise it shows an error and makes no report call.
    ''' </summary>
    Private Sub BtnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        If GridViewPersons.SelectedRowsCount = 0 Then
            Dim resShow = XtraMessageBox.Show(StringsRes.CommonWarning, StringsRes.CommonError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            ' The wait dialog stays up through the report call and closes after the Try block on
            ' both success and failure.
            Dim DialogForce = New DevExpress.Utils.WaitDialogForm(StringsRes.DialogCalculatingTitle, StringsRes.DialogCalculatingDescription)
            Try

                ' Toggle off gives CashedCheque and the radio group is ignored. Toggle on gives
                ' ChequeWithOutPay for index 0 and ChequeOrMoneyOrder for index 1.
                Dim chequeStatusesMode As Zenrerix.Core.ChequeStatus
                If Not tsCheckChequeDate.IsOn Then
                    chequeStatusesMode = ChequeStatus.CashedCheque
                Else
                    If rdgrpChequeDateType.SelectedIndex = 0 Then
                        chequeStatusesMode = ChequeStatus.ChequeWithOutPay
                    Else
                        chequeStatusesMode = ChequeStatus.ChequeOrMoneyOrder
                    End If
                End If
                Dim arr As Collections.ArrayList = New Collections.ArrayList
                ' Selected row handles are turned into PersonId values, so only selected rows are
                ' reported, in selection order.
                Dim resArr() As Integer = GridViewPersons.GetSelectedRows
                Dim res As String
                For i = 0 To resArr.Length - 1
                    Dim RowI As Integer = arr.Add(GridViewPersons.GetRowCellValue(resArr(i), colPersonId))
                Next

                ' Both date pickers are passed as their displayed text, not as parsed dates.
                PersonsDs = Access.Reporting.PersonsFinancialSummaryReport(arr, ObjectPropertyNames.PersonId, "نشانی", "سمت", PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, chequeStatusesMode, SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString)
                If chkOnlyDebitors.Checked Then
                    ' Walks backwards because RemoveAt shifts later rows down. With rows 0, 1 and
                    ' 2, removing row 1 in a forward loop would move the old row 2 into index 1
                    ' and skip it.
                    For i = PersonsDs.Rows.Count - 1 To 0 Step -1
                        If PersonsDs.Rows(i)("RemainingDuesAmount") = 0 Then
                            PersonsDs.Rows.RemoveAt(i)
                        End If
                    Next
                End If
                grdResult.DataSource = PersonsDs

                GridView1.BestFitColumns()
                ' When this setting matches the literal, the start date just used is saved as
                ' CustomerCreditLastTransactionDate and AllSettings is reloaded, so the next Load
                ' can restore it.
                res = GetSettingValue(SettingsRes.OnFormClosingConfirmation, ConstantVariables.CheckBoxUnCheckedText)
                If res = "بله" Then
                    Access.Settings.SetSettingValue(SettingsRes.CustomerCreditLastTransactionDate, PersianDatePicker1.PersianText.Text, UserId, LayoutConstants.ConnectionString)
                    AllSettings = Access.Settings.GetAllSettingValues(LayoutConstants.ConnectionString)
                End If
            Catch ex As Exception
                ' Hides the wait dialog before the error box so the box is not left behind it; the
                ' Close after the Try still runs.
                DialogForce.Hide()
                Dim resShow = XtraMessageBox.Show(String.Format(StringsRes.CommonErrorGVar, StringsRes.CommonError, ex.Message), StringsRes.CommonErrorT, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
            DialogForce.Close()
        End If
    End Sub
    ''' <summary>
    ''' Closing raises FormClosing, which stores the window size.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub


    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        GridViewPersons.SelectAll()
    End Sub

    Private Sub btnDeselectAll_Click(sender As Object, e As EventArgs) Handles btnDeselectAll.Click
        GridViewPersons.ClearSelection()
    End Sub

    ''' <summary>
    ''' Each combo index passes a different PersonType filter. Index 4 also flips the first,
    ''' seventh, eleventh and last flags. An index outside 0–4 leaves detailsDt unchanged and
    ''' rebinds the earlier list.
    ''' </summary>
    Private Sub cmbNameOf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNameOf.SelectedIndexChanged

        Select Case cmbNameOf.SelectedIndex
            Case 0 ' اشخاص حقیقی و حقوقی
                detailsDt = Access.PersonUnit.GetPersonsWithUnits(True,
                                                                  SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString,
                                                                  0, 0, 0,
                                                                  True, PersonType.Corporation,
                                                                  True, PersonType.NotAccessible,
                                                                  True, False, 0, False)
            Case 1 ' اشخاص حقیقی 
                detailsDt = Access.PersonUnit.GetPersonsWithUnits(True,
                                                                  SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString,
                                                                  0, 0, 0,
                                                                  True, PersonType.Real,
                                                                  True, PersonType.NotAccessible,
                                                                  True, False, 0, False)
            Case 2 ' اشخاص حقوقی 
                detailsDt = Access.PersonUnit.GetPersonsWithUnits(True,
                                                                  SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString,
                                                                  0, 0, 0,
                                                                  True, PersonType.Legal,
                                                                  True, PersonType.NotAccessible,
                                                                  True, False, 0, False)
            Case 3 ' اشخاص بلامعرف 
                detailsDt = Access.PersonUnit.GetPersonsWithUnits(True,
                                                                  SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString,
                                                                  0, 0, 0,
                                                                  True, PersonType.NotAccessible,
                                                                  True, PersonType.NotAccessible,
                                                                  True, False, 0, False)
            Case 4 ' اشخاص غیر فعال 
                detailsDt = Access.PersonUnit.GetPersonsWithUnits(False,
                                                                  SettingsRes.DefaultOrganizationId, LayoutConstants.ConnectionString,
                                                                  0, 0, 0,
                                                                  False, PersonType.NotAccessible,
                                                                  True, PersonType.NotAccessible,
                                                                  False, False, 0, True)
        End Select

        GridControlPersons.DataSource = detailsDt

        GridViewPersons.BestFitColumns()
        ' Selects every loaded person, so calculating straight after a category change covers the
        ' whole list.
        GridViewPersons.SelectAll()
    End Sub

    ''' <summary>
    ''' Assignments to the option controls below raise their change handlers. Their setting writes
    ''' are skipped because _initialSetup is still True, but the column visibility and group
    ''' enabling in those handlers still run.
    ''' </summary>
    Private Sub rptPersonsSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If GetSettingValue(SettingsRes.ShowFindPanelGrid, "") = "بله" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        Dim res As String = GetSettingValue(SettingsRes.CustomerCreditShowCustomerDetails, ConstantVariables.CheckBoxUnCheckedText)
        If res = "بله" Then
            chkShowDetails.Checked = True
        Else
            chkShowDetails.Checked = False
        End If
        res = GetSettingValue(SettingsRes.CustomerCreditShowOnlyDebitos, ConstantVariables.CheckBoxUnCheckedText)
        If res = "بله" Then
            chkOnlyDebitors.Checked = True
        Else
            chkOnlyDebitors.Checked = False
        End If
        res = GetSettingValue(SettingsRes.CustomerCreditShowChequeDataLabel, ConstantVariables.CheckBoxUnCheckedText)
        If res = "بله" Then
            tsCheckChequeDate.IsOn = True
        Else
            tsCheckChequeDate.IsOn = False
        End If
        ' Only ChequeDateTypementionDueDate maps to index 0; any other stored value selects index
        ' 1.
        res = GetSettingValue(SettingsRes.CustomerCreditChequeDateType, ConstantVariables.ChequeDateTypementionDueDate)
        If res = ConstantVariables.ChequeDateTypementionDueDate Then
            rdgrpChequeDateType.SelectedIndex = 0
        Else
            rdgrpChequeDateType.SelectedIndex = 1
        End If


        res = GetSettingValue(SettingsRes.OnFormClosingConfirmation, ConstantVariables.CheckBoxUnCheckedText)
        If res = "بله" Then
            ' The minimum transaction date, taken using PersianDatePicker2's text, is the fallback
            ' when no last date was saved.
            PersianDatePicker1.PersianText.Text = GetSettingValue(SettingsRes.CustomerCreditLastTransactionDate, Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, LayoutConstants))
        Else
            ' Keeps the first eight characters of the minimum date and appends LastMonthDayText.
            ' For a text like 1400/05/17 that keeps 1400/05/. A text shorter than eight characters
            ' makes Substring throw.
            PersianDatePicker1.PersianText.Text = (Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, LayoutConstants)).Substring(0, 8) + ConstantVariables.LastMonthDayText
        End If
        ' Cleared last so every later user change to the options is saved.
        _initialSetup = False
    End Sub

    Private Sub chkShowDetails_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowDetails.CheckedChanged
        If Not _initialSetup Then
            If chkShowDetails.Checked Then
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowCustomerDetails, ConstantVariables.CheckBoxCheckedText, UserId, LayoutConstants.ConnectionString)
            Else
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowCustomerDetails, ConstantVariables.CheckBoxUnCheckedText, UserId, LayoutConstants.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(LayoutConstants.ConnectionString)
        End If

        ' Detail columns are inserted next to their totals. If colDuesAmount is at visible index
        ' 3, the monthly column goes to 4 and the other-charge column to 5. The remaining-amount
        ' columns are placed the same way after colRemainingDuesAmount.
        If chkShowDetails.Checked Then
            colMontlyChargeDuesAmount.Visible = True
            colMontlyChargeDuesAmount.VisibleIndex = colDuesAmount.VisibleIndex + 1
            colOtherChargeDuesAmount.Visible = True
            colOtherChargeDuesAmount.VisibleIndex = colMontlyChargeDuesAmount.VisibleIndex + 1
            colRemainingMontlyChargeDuesAmount.Visible = True
            colRemainingMontlyChargeDuesAmount.VisibleIndex = colRemainingDuesAmount.VisibleIndex + 1
            colRemainingOtherChargeDuesAmount.Visible = True
            colRemainingOtherChargeDuesAmount.VisibleIndex = colRemainingMontlyChargeDuesAmount.VisibleIndex + 1
        Else
            colMontlyChargeDuesAmount.Visible = False
            colOtherChargeDuesAmount.Visible = False
            colRemainingMontlyChargeDuesAmount.Visible = False
            colRemainingOtherChargeDuesAmount.Visible = False
        End If

    End Sub

    Private Sub chkOnlyDebitors_CheckedChanged(sender As Object, e As EventArgs) Handles chkOnlyDebitors.CheckedChanged
        If Not _initialSetup Then
            If chkOnlyDebitors.Checked Then
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowOnlyDebitos, ConstantVariables.CheckBoxCheckedText, UserId, LayoutConstants.ConnectionString)
            Else
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowOnlyDebitos, ConstantVariables.CheckBoxUnCheckedText, UserId, LayoutConstants.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(LayoutConstants.ConnectionString)
            ' The bound results no longer match the debtor filter, because filtering happens only
            ' at calculation time, so the user must calculate again.
            clearResultGrid()

        End If
    End Sub

    ''' <summary>
    ''' Only unbinds the grid; PersonsDs keeps the last table.
    ''' </summary>
    Private Sub clearResultGrid()
        grdResult.DataSource = Nothing
    End Sub

    Private Sub tsCheckChequeDate_Toggled(sender As Object, e As EventArgs) Handles tsCheckChequeDate.Toggled
        If Not _initialSetup Then
            If tsCheckChequeDate.IsOn Then
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowChequeDataLabel, ConstantVariables.CheckBoxCheckedText, UserId, LayoutConstants.ConnectionString)
            Else
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditShowChequeDataLabel, ConstantVariables.CheckBoxUnCheckedText, UserId, LayoutConstants.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(LayoutConstants.ConnectionString)
            clearResultGrid()
        End If
        ' The date type group is usable only when the toggle is on, matching the calculation,
        ' which reads the radio group only in that case.
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub

    Private Sub rdgrpChequeDateType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If Not _initialSetup Then
            If (rdgrpChequeDateType.SelectedIndex = 0) Then
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditChequeDateType, ConstantVariables.ChequeDateTypementionDueDate, UserId, LayoutConstants.ConnectionString)
            Else
                Access.Settings.SetSettingValue(SettingsRes.CustomerCreditChequeDateType, ConstantVariables.ChequeDateTypementionReceiptDate, UserId, LayoutConstants.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(LayoutConstants.ConnectionString)
            clearResultGrid()
        End If
    End Sub

    Private Sub PersianDatePicker1_DateChanged(sender As Object, e As EventArgs) Handles PersianDatePicker1.DateChanged
        clearResultGrid()
    End Sub

    Private Sub PersianDatePicker2_DateChanged(sender As Object, e As EventArgs) Handles PersianDatePicker2.DateChanged
        clearResultGrid()
    End Sub

    Private Sub rptPersonsSummary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' CreateSubKey opens or creates the key under the current user, and Using disposes it
        ' after the write.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistrySettings)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("frmPersonsSummary", (RegistryValueCase.Full))
            Else
                ' A normal window is stored as width and height joined by a comma, for example
                ' 1024,768.
                key.SetValue("frmPersonsSummary", String.Format("{0},{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        Dim acc As String
        ' Report caption with the dues label followed by the from and to date texts.
        acc = ObjectPropertyNames.DuesAmount & StringsRes.CommonSpace & StringsRes.CommonFrom & StringsRes.CommonSpace & PersianDatePicker1.PersianText.Text & StringsRes.CommonSpace & StringsRes.CommonTo & StringsRes.CommonSpace & PersianDatePicker2.PersianText.Text

        ' The two titles differ only in the text placed between the category name and the date
        ' part; 100 and the details flag are passed unchanged.
        If chkOnlyDebitors.Checked Then
            A.l.ShowPrintPreview(grdResult, StringsRes.CommonList & StringsRes.CommonSpace & cmbNameOf.Text & StringsRes.CommonSpace & StringsRes.ParseText116 & StringsRes.CommonSpace & acc, 100, chkShowDetails.Checked)
        Else
            A.l.ShowPrintPreview(grdResult, StringsRes.CommonList & StringsRes.CommonSpace & cmbNameOf.Text & StringsRes.CommonSpace & StringsRes.CommonComma & StringsRes.CommonSpace & acc, 100, chkShowDetails.Checked)
        End If


    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Exports whatever grdResult currently shows, which can be nothing if an option change has
        ' cleared it.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
