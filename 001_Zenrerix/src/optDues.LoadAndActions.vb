Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.Reports
Imports Microsoft.Win32
Imports System.Globalization
Imports System.IO
Imports Persia

Partial Public Class optDues
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub optDues_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Permission Halts_Delete governs the delete button and Edit_Own_Halts the edit button;
            ' without them the layout items are hidden, not merely disabled.
            If Not Security.GetAccess(A.k.UserRole, ManagmentActions.Halts_Delete, cn.ConnectionString) Then           'آيا اجازه حذف را دارد يا خير
                lciDelete.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            If Not Security.GetAccess(A.k.UserRole, ManagmentActions.Edit_Own_Halts, cn.ConnectionString) Then           'آيا اجازه ويرايش را دارد يا خير
                lciEdit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            ' The user's sort is cleared and replaced by date descending, with ID descending as a
            ' tie-breaker, so dues on the same date show the higher ID first.
            grdviewDues.ClearSorting()            'مرتب سازی حذف شده توسط کاربر را با عمل زیر مجددا انجام خواهیم داد
            colDuesDate.SortOrder = DevExpress.Data.ColumnSortOrder.Descending            'مرتب سازی به صورت  نزولی
            colDuesDate.SortIndex = 0
            colID.SortOrder = DevExpress.Data.ColumnSortOrder.Descending            'مرتب سازی به صورت  نزولی
            colID.SortIndex = 1
            ' The auto filter row appears only when the setting returns "YES"; any other value
            ' hides it.
            If GetAppSetting(ShowGridLayoutInIni, tahvilChangedInt) = "YES" Then
                grdviewDues.OptionsView.ShowAutoFilterRow = True
            Else
                grdviewDues.OptionsView.ShowAutoFilterRow = False
            End If

            'Add Groups to ImageComboBox
            Dim lstGroups As List(Of Group)
            lstGroups = Groups.GetGroups(cn.ConnectionString, 0)            'گرفتن کل گروه ها
            Dim ImageCboItem As ImageComboBoxItem
            For index As Integer = 0 To lstGroups.Count - 1
                ImageCboItem = New ImageComboBoxItem
                ImageCboItem.Description = lstGroups.Item(index).Name
                ImageCboItem.Value = lstGroups.Item(index).Id
                RepositoryItemImageComboBoxGroups.Items.Add(ImageCboItem)
            Next
            ' With a single group every row would show the same value, so the column is hidden.
            If lstGroups.Count = 1 Then
                colGroupId.Visible = False
            End If
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, personFilter, 0, 0, 0, False, _
                                     PersonType.All, True, PersonType.All, True, False)
            UnitSelector1.LoadData(0)
            RepositoryItemSearchLookUpEditDueFor.DataSource = DueForTypes
            Dim intYear1stDues As Integer = Access.Dues.Get1stMonthlyChargeYear(cn.ConnectionString)
            Dim intYear2ndDues As Integer
            Select Case GetAppSetting(CalendarIni, LanguageInt)
                Case gregonain
                    Dim objCalendar As New HijriCalendar
                    'Fill cmbMonth 
                    cmbMonth.Properties.Items.Clear()
                    cmbMonth.Properties.Items.AddRange(New String() {ckm0, ckm1, ckm2, ckm3, ckm4, ckm5, ckm6, ckm7, ckm8, ckm9, ckm10, ckm11})
                    ' The month from HijriCalendar is one-based, so one is subtracted to index the
                    ' twelve month names.
                    cmbMonth.SelectedIndex = objCalendar.GetMonth(Date.Today) - 1
                    ' The year is taken as the first four characters of the date string.
                    intYear2ndDues = CInt(PersianTools.GetHijriDate(Now).Substring(0, 4))
                Case Else
                    ' Persian digits are converted to Latin ones so that the Substring positions
                    ' and numeric conversions below work on plain digits.
                    Dim strCurrPersianDate As String = PersianWord.ConvertToLatinNumber(PersianTools.GetPersianDate(Now))
                    Select Case GetAppSetting(CalendarMonthsIni, LanguageInt)
                        Case gregonain
                            cmbMonth.Properties.Items.Clear()
                            cmbMonth.Properties.Items.AddRange(New String() {cm0, cm1, cm2, cm3})
                            ' Characters 5 and 6 of the yyyy/MM/dd date are the month, e.g.
                            ' "1403/07/15" gives "07". The twelve month values are folded into the
                            ' four entries of cmbMonth, three per entry.
                            Select Case strCurrPersianDate.Substring(5, 2)
                                Case cm0Ini, cm1Ini, cm2Ini
                                    cmbMonth.SelectedIndex = 0
                                Case cm3Ini, cm4Ini, cm5Ini
                                    cmbMonth.SelectedIndex = 1
                                Case cm6Ini, cm7Ini, cm8Ini
                                    cmbMonth.SelectedIndex = 2
                                Case cm9Ini, cm10Ini, cm11Ini
                                    cmbMonth.SelectedIndex = 3
                            End Select
                            chkOnlyMonthlyCharges.Text = onlyMonthlyChargesCaption
                        Case Else
                            ' The month is the text between the first and last slash, so one- and
                            ' two-digit months both work; for "1403/7/15" the slashes sit at 4 and
                            ' 6, Substring(5, 1) gives "7" and the selected index is 6.
                            Dim intTameFarvardin As Integer = strCurrPersianDate.LastIndexOf("/")
                            Dim intAwalFarvardin As Integer = strCurrPersianDate.IndexOf("/")
                            cmbMonth.SelectedIndex = CType(strCurrPersianDate.Substring(intAwalFarvardin + 1, _
                                                                                        intTameFarvardin - intAwalFarvardin - 1), Double) - 1
                    End Select
                    intYear2ndDues = strCurrPersianDate.Substring(0, 4)
            End Select

            'Fill cmbYears
            cmbYears.Properties.Items.Clear()
            ' Years run from the first monthly charge to the current year. If the first year is
            ' later than the current one, nothing is added and the selection below becomes -1,
            ' leaving no year selected.
            For i As Integer = intYear1stDues To intYear2ndDues Step 1
                cmbYears.Properties.Items.Add(i)
            Next
            ' Selects the last entry, which is the current year.
            cmbYears.SelectedIndex = cmbYears.Properties.Items.Count - 1
            MultiDuesKindSelector1.LoadDuesKinds()
            ' A preselected person wins over a preselected unit. The period is set before the
            ' click so the list is built with it; the grouping is chosen after listing.
            If preSelectedPerson > 0 Then
                PersonSelector1.EditValue = preSelectedPerson
                cmbPeriod.SelectedIndex = 7
                btnList.PerformClick()
                cmbGroupBy.SelectedIndex = 5
            ElseIf preSelectedUnit > 0 Then
                UnitSelector1.EditValue = preSelectedUnit
                cmbPeriod.SelectedIndex = 7
                btnList.PerformClick()
                cmbGroupBy.SelectedIndex = 5
            Else
                cmbGroupBy.SelectedIndex = 0
            End If
        Catch ex As Exception
            ' Any failure stops loading at that point; the message is shown and the form stays
            ' open with whatever was filled so far.
            XtraMessageBox.Show(String.Format(frmExps, allExp, ex.Message), _
                       allExpTitle, MessageBoxButtons.OK, _
                       MessageBoxIcon.Error, _
                       MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Stores the state as Maximized or as width and height formatted by NormalMode, so a later
    ''' opening can restore it.
    ''' </summary>
    Private Sub optDues_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(AppRegistryPath)
                rk.SetValue(allForms, Maximized)
            End Using
        Else
            Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(AppRegistryPath)
                rk.SetValue(allForms, String.Format(NormalMode, Me.Width, Me.Height))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Adds credit to the focused due. Exactly one row must be selected and the focused handle must
    ''' be a data row, not a group row; otherwise a flyout or message explains why nothing happened.
    ''' </summary>
    Private Sub btnAddCreditToOwner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCreditToOwner.Click
        If grdviewDues.SelectedRowsCount > 0 Then            'آيا هيچ ردیفی انتخاب شده است يا خير
            If grdviewDues.SelectedRowsCount = 1 Then           'آيا فقط یک ردیف انتخاب شده است يا خير
                If grdviewDues.IsDataRow(grdviewDues.FocusedRowHandle) Then           'آيا شيء که کليک شده داده است يا خير يعنی آيا روی يک ردیف کليک شده است يا خير
                    ' Shared dues are refused first, before the type is checked.
                    If grdviewDues.GetFocusedRowCellValue(colShared) = allYes Then            'آيا اين حق عضويت نفرات شييرحساب مشترک است يا خير
                        XtraMessageBox.Show(shareDues, allIconInfo, _
                                                                     MessageBoxButtons.OK, _
                                                                     MessageBoxIcon.Information, _
                                                                     MessageBoxDefaultButton.Button1)
                    Else            'چک می کند که این حق عضویت ساده باشد
                        ' Credit is allowed only for type 3 dues that are not systematic; every
                        ' other type gets onlySimpleDuesForCredit.
                        If grdviewDues.GetFocusedRowCellValue(colDuesTypeId) = 3 Then            'آيا اين حق عضويت ساده است يا خير
                            If grdviewDues.GetRowCellValue(grdviewDues.FocusedRowHandle, colIsSystematic) = allYes Then
                                XtraMessageBox.Show(systematicDues, _
                                                    allIconInfo, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If
                        Else
                            XtraMessageBox.Show(onlySimpleDuesForCredit, _
                                                allIconInfo, _
                                                MessageBoxButtons.OK, _
                                                MessageBoxIcon.Error, _
                                                MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        Dim frm As New optDueDispensation
                        frm.IncomeID = grdviewDues.GetFocusedRowCellValue(colID)
                        ' The list is reloaded only when the dialog returns OK.
                        If frm.ShowDialog() = DialogResult.OK Then
                            ListData()            'لیست دریافتی های این ردیف را پر بکن
                        End If
                    End If
                Else
                    FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
                    FlyoutPanelNoDueSelected.ShowPopup()
                End If

            Else            'در صورتی که بیشتز از یک ردیف انتخاب شده باشد
                XtraMessageBox.Show(rowsHaveMoreThanOneSelectedInGrid, _
                                                               allIconInfo, _
                                                               MessageBoxButtons.OK, _
                                                               MessageBoxIcon.Error, _
                                                               MessageBoxDefaultButton.Button1)
            End If
        Else
            FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
            FlyoutPanelNoDueSelected.ShowPopup()
        End If
    End Sub

    Private Sub btnDocuments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDocuments.Click
        ' This button only shows the demo-version message.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnPrintResid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintResid.Click
        If grdviewDues.SelectedRowsCount > 0 Then            'آيا هيچ ردیفی انتخاب شده است يا خير
            If grdviewDues.SelectedRowsCount = 1 Then           'آيا فقط یک ردیف انتخاب شده است يا خير
                If grdviewDues.IsDataRow(grdviewDues.FocusedRowHandle) Then           'آيا شيء که کليک شده داده است يا خير يعنی آيا روی يک ردیف کليک شده است يا خير
                    Dim intID As Integer = grdviewDues.GetFocusedRowCellValue(colID)
                    ' The receipt's data source is a single row built here from the focused due
                    ' and the application settings.
                    Dim dataSet As New ResidDaramadhaDataSet
                    dataSet.Tables(0).Rows.Clear()
                    Dim dataRow As DataRow = dataSet.Tables(0).NewRow
                    dataRow.Item(TrnsactionColumn) = intID
                    dataRow.Item(CompanyNameModified) = GetAppSetting(ZenrerixName, "")
                    ' The logo is optional: a missing file leaves the column unset and a read
                    ' failure sets it to Nothing, so the receipt still prints without a logo.
                    If File.Exists(A.k.ProgramFolder & logoinexe) Then
                        Try
                            dataRow.Item(CompanyLogoColumn) = File.ReadAllBytes(A.k.ProgramFolder & logoinexe)
                        Catch ex As Exception
                            dataRow.Item(CompanyLogoColumn) = Nothing
                        End Try
                    End If
                    dataRow.Item(CompanyAddressColumn) = GetAppSetting(Address, "")
                    ' Display text is used, so the receipt shows the amount and comment as
                    ' formatted in the grid rather than as raw values.
                    dataRow.Item(CompanyDueQouteColumn) = grdviewDues.GetFocusedRowCellDisplayText(colPartialPaidAmount)
                    dataRow.Item(CompanyCommentColumn) = grdviewDues.GetFocusedRowCellDisplayText(colComment)
                    dataRow.Item(CaptionPrintTime) = PersianTools.GetPersianDateTime(Date.Now)
                    dataSet.Tables(0).Rows.Add(dataRow)
                    Dim residDaramadReport As ResidDaramad
                    ' When the report engine setting equals fileReportEngine, the layout is loaded
                    ' from the configured file, which must hold a ResidDaramad or the cast throws;
                    ' otherwise the built-in report is used.
                    If A.l.SettingValue(ReportEnginName, noValue) = fileReportEngine Then
                        residDaramadReport = CType(XtraReport.FromFile(A.l.SettingValue(PathReportFileName, ""), True), ResidDaramad)
                    Else
                        residDaramadReport = New ResidDaramad
                    End If
                    residDaramadReport.DataSource = dataSet
                    Dim printTool As New ReportPrintTool(residDaramadReport)
                    ' The document is built in the foreground (False) so it is complete before the
                    ' preview opens.
                    printTool.Report.CreateDocument(False)
                    printTool.ShowPreviewDialog()
                Else
                    FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
                    FlyoutPanelNoDueSelected.ShowPopup()
                End If
            Else            'در صورتی که بیشتز از یک ردیف انتخاب شده باشد
                XtraMessageBox.Show(rowsHaveMoreThanOneSelectedForPrint, _
                                                                    allIconInfo, _
                                                                    MessageBoxButtons.OK, _
                                                                    MessageBoxIcon.Error, _
                                                                    MessageBoxDefaultButton.Button1)
            End If
        Else
            FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
            FlyoutPanelNoDueSelected.ShowPopup()
        End If
    End Sub

    Private Sub btnInsertRecurringDues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsertRecurringDues.Click
        Dim frm As New optRecurringDuesInsert

        ' The saved size is stored as "width,height", e.g. "900,600" gives width 900 and height
        ' 600. An empty value or Maximized leaves the dialog at its own size and state.
        Dim objFormSize As String
        Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(AppRegistryPath)
            objFormSize = CStr(rk.GetValue(FormState))
        End Using
        If objFormSize <> Maximized And objFormSize <> "" Then            'آيا فرم حداکثر سازی شده است يا خير
            frm.WindowState = FormWindowState.Normal
            frm.Width = objFormSize.Substring(0, objFormSize.IndexOf(","))
            frm.Height = objFormSize.Substring(objFormSize.IndexOf(",") + 1)
        End If
        ' Only DialogResult.Yes refreshes the list; any other result leaves the grid as it is.
        If frm.ShowDialog() = DialogResult.Yes Then
            ListData()
        End If
    End Sub

    Private Sub btnDueSplit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDueSplit.Click

        If grdviewDues.SelectedRowsCount > 0 Then            'آيا هيچ ردیفی انتخاب شده است يا خير
            If grdviewDues.SelectedRowsCount = 1 Then           'آيا فقط یک ردیف انتخاب شده است يا خير
                If grdviewDues.IsDataRow(grdviewDues.FocusedRowHandle) Then           'آيا شيء که کليک شده داده است يا خير يعنی آيا روی يک ردیف کليک شده است يا خير
                    ' Only unpaid dues may be split; paid ones get the message below.
                    If grdviewDues.GetFocusedRowCellValue(colPaid) = False Then            'چک می کند که آيا اين حق عضويت پرداخت شده است يا خير
                        Dim intDuesTypeID As Integer = grdviewDues.GetFocusedRowCellValue(colDuesTypeId)
                        ' Types 6, 7 and 9 cannot be split; the check runs before the split form
                        ' is created.
                        If intDuesTypeID = 6 Or intDuesTypeID = 7 Or intDuesTypeID = 9 Then
                            XtraMessageBox.Show(cantSplitDocumentOrLawyer, _
                                                allIconInfo, _
                                                MessageBoxButtons.OK, _
                                                MessageBoxIcon.Information, _
                                                MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        Dim pfrm As New optDueSplit
                        pfrm.DueID = grdviewDues.GetFocusedRowCellValue(colID)
                        ' A due ID of zero skips the dialog.
                        If pfrm.DueID > 0 Then
                            If pfrm.ShowDialog() = DialogResult.Yes Then
                                btnList.PerformClick()
                            End If
                        End If
                    Else            'در صورتی که پرداخت شده باشد
                        XtraMessageBox.Show(deleteNotPermittedForPaidDues, _
                                                                                 allIconInfo, _
                                                                                 MessageBoxButtons.OK, _
                                                                                 MessageBoxIcon.Error, _
                                                                                 MessageBoxDefaultButton.Button1)

                    End If
                Else
                    FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
                    FlyoutPanelNoDueSelected.ShowPopup()
                End If
            Else            'در صورتی که بیشتز از یک ردیف انتخاب شده باشد
                XtraMessageBox.Show(rowsHaveMoreThanOneSelectedForSplit, _
                                                                   allIconInfo, _
                                                                   MessageBoxButtons.OK, _
                                                                   MessageBoxIcon.Error, _
                                                                   MessageBoxDefaultButton.Button1)
            End If
        Else
            FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
            FlyoutPanelNoDueSelected.ShowPopup()
        End If
    End Sub

    Private Sub btnMoreInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoreInfo.Click
        If grdviewDues.SelectedRowsCount > 0 Then            'آيا هيچ ردیفی انتخاب شده است يا خير
            If grdviewDues.SelectedRowsCount = 1 Then           'آيا فقط یک ردیف انتخاب شده است يا خير
                If grdviewDues.IsDataRow(grdviewDues.FocusedRowHandle) Then           'آيا شيء که کليک شده داده است يا خير يعنی آيا روی يک ردیف کليک شده است يا خير
                    Dim frm As New optDueMoreInfo
                    frm.DueID = grdviewDues.GetFocusedRowCellValue(colID)
                    frm.ShowDialog()
                Else
                    FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
                    FlyoutPanelNoDueSelected.ShowPopup()
                End If
            Else            'در صورتی که بیشتز از یک ردیف انتخاب شده باشد
                XtraMessageBox.Show(rowsHaveMoreThanOneSelectedForMoreInfo, _
                                    allIconInfo, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    MessageBoxDefaultButton.Button1)
            End If
        Else
            FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
            FlyoutPanelNoDueSelected.ShowPopup()
        End If
    End Sub

    Private Sub btnDiscount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDiscount.Click
        If grdviewDues.SelectedRowsCount > 0 Then            'آيا هيچ ردیفی انتخاب شده است يا خير
            If grdviewDues.SelectedRowsCount = 1 Then           'آيا فقط یک ردیف انتخاب شده است يا خير
                If grdviewDues.IsDataRow(grdviewDues.FocusedRowHandle) Then           'آيا شيء که کليک شده داده است يا خير يعنی آيا روی يک ردیف کليک شده است يا خير
                    ' Discounts follow the same rules as splitting: unpaid dues only, with types
                    ' 6, 7 and 9 refused using the same message.
                    If grdviewDues.GetFocusedRowCellValue(colPaid) = False Then            'چک می کند که آيا اين حق عضويت پرداخت شده است يا خير
                        Dim intDuesTypeID As Integer = grdviewDues.GetFocusedRowCellValue(colDuesTypeId)
                        If intDuesTypeID = 6 Or intDuesTypeID = 7 Or intDuesTypeID = 9 Then
                            XtraMessageBox.Show(cantSplitDocumentOrLawyer, _
                                                                                 allIconInfo, _
                                                                                 MessageBoxButtons.OK, _
                                                                                 MessageBoxIcon.Information, _
                                                                                 MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        Dim frm As New optDueAddDiscount
                        frm.DueId = grdviewDues.GetFocusedRowCellValue(colID)
                        If frm.DueId > 0 Then
                            If frm.ShowDialog() = DialogResult.Yes Then
                                btnList.PerformClick()
                            End If
                        End If
                    Else
                        XtraMessageBox.Show(deleteNotPermittedForPaidDues, _
                                                                                 allIconInfo, _
                                                                                 MessageBoxButtons.OK, _
                                                                                 MessageBoxIcon.Error, _
                                                                                 MessageBoxDefaultButton.Button1)

                    End If
                Else
                    FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
                    FlyoutPanelNoDueSelected.ShowPopup()
                End If
            Else            'در صورتی که بیشتز از یک ردیف انتخاب شده باشد
                XtraMessageBox.Show(rowsHaveMoreThanOneSelectedForDiscount, _
                                    allIconInfo, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    MessageBoxDefaultButton.Button1)
            End If
        Else
            FlyoutPanelNoDueSelected.OwnerControl = DockPanelOperations
            FlyoutPanelNoDueSelected.ShowPopup()
        End If

    End Sub

    ''' <summary>
    ''' Double-click behaves the same as the edit button.
    ''' </summary>
    Private Sub grdviewDues_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdviewDues.DoubleClick
        btnEdit.PerformClick()
    End Sub

    Private Sub btnReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Using disposes the report form once its dialog closes.
        Using frm As New rptDues
            Dim objFormSize As String
            Using rk As RegistryKey = Registry.CurrentUser.CreateSubKey(AppRegistryPath)
                objFormSize = CStr(rk.GetValue(optDuesState))
            End Using
            ' With no saved size, or a saved Maximized, the report form opens maximized.
            If objFormSize <> Maximized And objFormSize <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = objFormSize.Substring(0, objFormSize.IndexOf(","))
                frm.Height = objFormSize.Substring(objFormSize.IndexOf(",") + 1)
            Else
                frm.WindowState = FormWindowState.Maximized
            End If
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Monthly-charge mode filters by year and month only; otherwise the kinds and date period
    ''' apply. The two sets are never enabled together.
    ''' </summary>
    Private Sub chkOnlyMonthlyCharges_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOnlyMonthlyCharges.CheckedChanged
        lciMultiDuesKindSelector.Enabled = Not chkOnlyMonthlyCharges.Checked
        lciDuesDatePeriod.Enabled = Not chkOnlyMonthlyCharges.Checked
        lciYear.Enabled = chkOnlyMonthlyCharges.Checked
        lciMonthName.Enabled = chkOnlyMonthlyCharges.Checked
    End Sub

    ''' <summary>
    ''' Resets penalty history for every selected due. Nothing happens when no row is selected. Only
    ''' Yes proceeds; Cancel is the default button, so Enter does not confirm.
    ''' </summary>
    Private Sub btnResetPenaltyHistory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetPenaltyHistory.Click
        Try
            If grdviewDues.SelectedRowsCount > 0 Then     'آيا هيچ ردیفی انتخاب شده است يا خير
                Dim intDuesArray As Integer() = grdviewDues.GetSelectedRows       'کليه ردیف هایی را که انتخاب شده اند تويvariable 
                Dim alDuesForDelete As New ArrayList       'ليست هر کدام از ردیف هایی که از گريد  برای حذف انتخاب می شوند
                Dim blConatainsPaiddue As Boolean = False
                If XtraMessageBox.Show(deleteDuesPenaltyProfileStatus, _
                                    deleteConfirm, _
                                            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, _
                                            MessageBoxDefaultButton.Button3) = DialogResult.Yes Then      'درصورت تایید کاربرهر کدام از ردیف های انتخاب شده از گريد

                    ' Rows are walked from last to first, so the IDs are collected in that order.
                    For index As Integer = intDuesArray.Length - 1 To 0 Step -1
                        ' The ID cell value is the condition here, and paid dues are left out: a
                        ' row whose ID is empty or zero converts to False and is left out of the
                        ' list, though its paid flag is still checked below.
                        If grdviewDues.GetRowCellValue(intDuesArray(index), colID) AndAlso Not (grdviewDues.GetRowCellValue(intDuesArray(index), colPaid) = True) Then
                            Dim intDuesId As Integer = grdviewDues.GetRowCellValue(intDuesArray(index), colID) 'شناسه ی حق عضویت
                            alDuesForDelete.Add(intDuesId)           'اضافه کردن شناسه ی حق عضویت به ارایه ی شناسه های حق عضویت جهت ارسال به دیتابیس
                        End If
                        If grdviewDues.GetRowCellValue(intDuesArray(index), colPaid) = True Then            'آيا اين حق عضويت پرداخت شده است يا خير
                            blConatainsPaiddue = True
                        End If
                    Next
                    ' This notice only informs; paid dues were left out of the list above, and
                    ' the remaining list is still sent below.
                    If blConatainsPaiddue Then
                        XtraMessageBox.Show(resetPenaltyNotPermittedForPaidDues, _
                                                                                 allIconInfo, _
                                                                                 MessageBoxButtons.OK, _
                                                                                 MessageBoxIcon.Information, _
                                                                                 MessageBoxDefaultButton.Button1)
                    End If
                    If alDuesForDelete.Count > 0 Then            'اگر حداقل یک حق عضویت برای حذف در نظر گرفته شده باشد
                        ' The user logged in is passed together with the collected IDs.
                        Zenrerix.Core.Access.Dues.DeleteDuesPenaltyProfileStatus(alDuesForDelete, A.k.UserId, cn.ConnectionString)
                        XtraMessageBox.Show(deleteDuesPenaltyProfileStatusConfirmation, _
                                            logger, _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information, _
                                            MessageBoxDefaultButton.Button1)
                    Else            'چون حق عضویتی برای حذف انتخاب نشده را نشان بده     
                        ' With no usable ID the flyout is anchored to the form itself rather than
                        ' to the operations panel.
                        FlyoutPanelNoDueSelected.OwnerControl = Me
                        FlyoutPanelNoDueSelected.ShowPopup()
                    End If
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(frmExps, allExp, _
                                      ex.Message), allExpTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, _
                                       MessageBoxDefaultButton.Button1)
        End Try
    End Sub


End Class
