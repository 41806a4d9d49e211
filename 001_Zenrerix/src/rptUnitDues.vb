' A Windows form that reports the dues charged to and paid by apartment units within a date range,
' shown on screen and printed through DevExpress reports. The form builds a GozareshVahedDataSet
' from the rows returned by Core.Access.Reporting.UnitDuesReport and binds it to a GozareshVahed
' report or to a layout loaded from a file. The calculate button fills the result grid for the
' unit chosen in UnitSelector1. DropDownButtonPrint prints that grid as it stands. The multi-print
' button queries every unit selected in grdviewUnit, either as one total row per unit or as full
' item detail. Changing a date clears the grid, so a print never shows results from an earlier
' range.
Imports PersianDatePicker
Imports Zenrerix.Core
Imports Zenrerix.DALAccess
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports Microsoft.Win32
Imports DevExpress.Utils.Menu
Imports Zenrerix.Reports

''' <summary>
''' Each print path fills two tables of the dataset: the detail table GozareshVahed and a header
''' table that holds the logo, titles, range text and footer balance.
''' </summary>
Public Class rptUnitDues

#Region "  Private declarations  "
    ''' <summary>
    ''' True only while the Load handler runs, so that setting tsSummary from the stored value there
    ''' is not written back as a user change.
    ''' </summary>
    Private lngJustStarting As Boolean = False
#End Region

#Region "  Public declarations  "
    ''' <summary>
    ''' A unit id the caller can set before the form is shown; a value above zero makes Load select
    ''' that unit and run the calculation itself.
    ''' </summary>
    Public SelectedUnit As Integer = 0
    ''' <summary>
    ''' Holds the units of the group chosen in GroupSelector1, bound to the unit grid that the
    ''' multi-print selection uses.
    ''' </summary>
    Private dt_units As New DataTable
#End Region

#Region "  Old Common Private Methods throu the module...  "
    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Stops before any query when no unit is chosen.
        If UnitSelector1.EditValue < 1 Then
            XtraMessageBox.Show("انتخاب واحد ضروری است.", "خطای برنامه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim waitdlg As New WaitDialogForm("لطفا کمی صبر کنید ...", "در حال پردازش اطلاعات")
        Try
            Dim group As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems
            ' The two date texts are passed unchanged as the range, together with the dues types
            ' and kinds ticked in MultiDuesKindSelector1.
            Dim dt = Core.Access.Reporting.UnitDuesReport(UnitSelector1.EditValue, _
                                                          PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, _
                                                          "PDate", "TransDate", group.SelectedDuesTypes, group.SelectedDuesKinds, AppConnection.ConnectionString, False, False)
            grdResult.DataSource = dt
            GridView1.BestFitColumns()

            ' The footer summaries of the amount and paid columns are read only after the grid has
            ' been bound, so they reflect the new rows. For example, 500,000 charged and 300,000
            ' paid gives 200,000 shown as the remaining balance. Zero or less shows the fixed
            ' label used when nothing is owed.
            Dim diff As Long = colAmount.SummaryItem.SummaryValue - colPaidAmount.SummaryItem.SummaryValue
            If diff > 0 Then
                colComment.SummaryItem.DisplayFormat = String.Format("مانده از تراز = {0:n0}", Math.Abs(diff))
            Else
                colComment.SummaryItem.DisplayFormat = "تسویه"
            End If

        Catch ex As System.Exception
            ' The dialog is hidden before the error box so it does not cover it, and it is still
            ' closed after the Try block on both paths.
            waitdlg.Hide()
            Dim res As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0} ! {1}", My_Const.cst_ReadErrorText, ex.Message), My_Const.cst_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        waitdlg.Close()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub rptUnitDues_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' CreateSubKey opens the key and creates it if it is missing. The value is the full-screen
        ' constant when the form is maximized, and otherwise a width and height pair built from
        ' the cst_Width and cst_Height constants.
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(cst_RegistryProgramKey)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue(cst_RegistryUnitDuesKey, cst_Full)
            Else
                regKey.SetValue(cst_RegistryUnitDuesKey, String.Format(cst_Width & "={0} , " & cst_Height & "={1}", Me.Width, Me.Height))
            End If
        End Using

    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectAll.Click
        grdviewUnit.SelectAll()
    End Sub

    Private Sub btnDeselectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeselectAll.Click
        grdviewUnit.ClearSelection()
    End Sub

    Private Sub btnPrintMulti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintMulti.Click
        ' The multi-unit report needs at least one unit selected in grdviewUnit.
        If grdviewUnit.SelectedRowsCount = 0 Then
            XtraMessageBox.Show("انتخاب حداقل یک واحد برای گزارش الزامی است.", "خطای برنامه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim waitdlg As New WaitDialogForm("لطفا کمی صبر کنید ...", "در حال پردازش اطلاعات")
        Try
            Dim ds As New GozareshVahedDataSet

            ' The logo is read once and reused in every header row. A missing or unreadable file
            ' leaves bytes as Nothing, and then no Icon is set.
            Dim bytes As Byte() = Nothing
            If IO.File.Exists(RegistryHelper.ApplicationPath + "\logo.bmp") Then
                Try
                    bytes = IO.File.ReadAllBytes(RegistryHelper.ApplicationPath + "\logo.bmp")
                Catch ex As Exception
                    bytes = Nothing
                End Try
            End If
            Dim ReportHeader As String = GetSettingValue(cst_ApplicationName, "")
            Dim ReportSubHeader As String = ""


            Dim group As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems
            ' Above one group, unit labels are prefixed with the unit's GroupID.
            Dim _groupsCount As Integer = GroupSelector1.GetGroupsCount()
            ' Summary mode writes one detail row per unit and a single header row whose footer
            ' holds the balance over all selected units. Detail mode writes every due item of
            ' every unit and one header row per unit.
            If Me.tsSummary.IsOn Then
                ' The group layout item is hidden by Load when only one group exists, and then the
                ' block subheader is left empty.
                If Me.lciGroupsMulti.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then
                    ReportSubHeader = ""
                Else
                    Dim GroupName = GroupSelector1.GetSelectedGroupName
                    ReportSubHeader = String.Format("بلاک : {0}", GroupName)
                End If

                Dim selectedMultiUnit As Integer() = grdviewUnit.GetSelectedRows

                Dim i As Integer
                Dim _balance As Double = 0
                For i = 0 To selectedMultiUnit.Length - 1

                    waitdlg.Caption = "محاسبه پرداخت واحد " & grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum")

                    Dim dtRow = ds.Tables("GozareshVahed").NewRow()

                    dtRow("شماره واحد") = ReportSubHeader
                    If _groupsCount > 1 Then
                        dtRow("عنوان") = "واحد " + String.Format("ایوان {0} - {1}", grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "GroupID"), grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum"))
                    Else
                        dtRow("عنوان") = "واحد " & grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum")
                    End If

                    Dim _charged As Double = 0
                    Dim _paid As Double = 0
                    Dim dt = Core.Access.Reporting.UnitDuesReport(grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "Id"), PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, "PDate", _
                            "TransDate", group.SelectedDuesTypes, group.SelectedDuesKinds, AppConnection.ConnectionString, False, False)


                    ' The unit's charged and paid totals are the plain sums of the Amount and
                    ' PaidAmount columns over all returned rows.
                    For row As Integer = 0 To dt.Rows.Count - 1
                        _charged += dt.Rows.Item(row).Item("Amount")
                        _paid += dt.Rows.Item(row).Item("PaidAmount")

                    Next

                    dtRow("مبلغ") = _charged
                    dtRow("PaidAmount") = _paid

                    ' A paid total equal to or above the charged total is marked paid, so an
                    ' overpayment is marked 1.
                    If _paid >= _charged Then
                        dtRow("پرداخت") = 1
                    Else
                        dtRow("پرداخت") = 0
                    End If
                    ' The percentage is paid over charged, rounded to two decimals and then
                    ' scaled. For example, 750,000 paid of 1,000,000 charged gives 0.75 and then
                    ' 75%, with a difference of 250,000.
                    dtRow("توضیحات") = "درصد پرداختی  :  " & Math.Round(_paid / _charged, 2) * 100 & "%" & " - اختلاف مبلغ  :  " & (_charged - _paid).ToString("N00")

                    ds.Tables("GozareshVahed").Rows.Add(dtRow)

                    ' Running balance across units, used for the single footer after the loop.
                    _balance += (_charged - _paid)

                Next

                ' In summary mode the header row is added once, after all units have been
                ' totalled.
                Dim dtRowHead = ds.Tables("نام واحد : ").NewRow()

                If Not IsNothing(bytes) Then
                    dtRowHead("Icon") = bytes
                End If
                dtRowHead("Header") = ReportHeader
                dtRowHead("شماره واحد") = ReportSubHeader
                ' The range text is the start and end dates joined by a dash; Now2 holds the
                ' current date and time in Persian form.
                dtRowHead("Now") = String.Format("{0} - {1}", PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
                dtRowHead("Now2") = Core.PersianTools.GetPersianDateTime(Date.Now)

                If _balance > 0 Then
                    dtRowHead("Footer") = String.Format("مانده از تراز = {0:n0}", Math.Abs(_balance))
                Else
                    dtRowHead("Footer") = "تسویه"
                End If

                ds.Tables("نام واحد : ").Rows.Add(dtRowHead)

            Else

                Dim selectedMultiUnit As Integer() = grdviewUnit.GetSelectedRows

                Dim i As Integer
                Dim _balance As Double = 0
                For i = 0 To selectedMultiUnit.Length - 1

                    waitdlg.Caption = "محاسبه پرداخت واحد " & grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum")

                    Dim _charged As Double = 0
                    Dim _paid As Double = 0

                    If _groupsCount > 1 Then
                        ' In detail mode the subheader names the current unit and is written into
                        ' each of its item rows and its header row.
                        ReportSubHeader = String.Format("ایوان {0} - {1}", grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "GroupID"), grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum"))
                    Else
                        ReportSubHeader = grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "UnitNum")
                    End If


                    Dim dt = Core.Access.Reporting.UnitDuesReport(grdviewUnit.GetRowCellValue(selectedMultiUnit(i), "Id"), PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text, "PDate", _
                        "TransDate", group.SelectedDuesTypes, group.SelectedDuesKinds, AppConnection.ConnectionString, False, False)

                    For row As Integer = 0 To dt.Rows.Count - 1
                        Dim dtRow = ds.Tables("GozareshVahed").NewRow()

                        dtRow("شماره واحد") = ReportSubHeader
                        dtRow("عنوان") = dt.Rows.Item(row).Item("Title")

                        dtRow("مبلغ") = dt.Rows.Item(row).Item("Amount")
                        _charged += dt.Rows.Item(row).Item("Amount")
                        dtRow("PaidAmount") = dt.Rows.Item(row).Item("PaidAmount")
                        _paid += dt.Rows.Item(row).Item("PaidAmount")

                        ' Each row's Paid flag is turned into 1 or 0 for the report's paid column.
                        If dt.Rows.Item(row).Item("Paid") = True Then
                            dtRow("پرداخت") = 1
                        Else
                            dtRow("پرداخت") = 0
                        End If
                        dtRow("توضیحات") = dt.Rows.Item(row).Item("CommentText")

                        ds.Tables("GozareshVahed").Rows.Add(dtRow)

                    Next

                    ' Unlike summary mode, the balance here is reset to this unit's own
                    ' difference, so each header footer shows only that unit's balance.
                    _balance = _charged - _paid

                    Dim dtRowHead = ds.Tables("نام واحد : ").NewRow()

                    If Not IsNothing(bytes) Then
                        dtRowHead("Icon") = bytes
                    End If
                    dtRowHead("Header") = ReportHeader
                    dtRowHead("شماره واحد") = ReportSubHeader
                    dtRowHead("Now") = String.Format("{0} - {1}", PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
                    dtRowHead("Now2") = Core.PersianTools.GetPersianDateTime(Date.Now)

                    If _balance > 0 Then
                        dtRowHead("Footer") = String.Format("مانده از تراز = {0:n0}", Math.Abs(_balance))
                    Else
                        dtRowHead("Footer") = "تسویه"
                    End If

                    ds.Tables("نام واحد : ").Rows.Add(dtRowHead)
                Next
            End If

            Dim rpt As GozareshVahed

            ' When the local setting holds anything other than its default marker, its value is
            ' used as the path of a saved report layout. Otherwise the built-in GozareshVahed
            ' report is used.
            If GetLocalSettingValue(cst_Kind_security, "(default)") <> "(default)" Then
                rpt = DevExpress.XtraReports.UI.XtraReport.FromFile(GetLocalSettingValue(cst_Kind_security, ""), True)
            Else
                rpt = New GozareshVahed
            End If


            rpt.DataSource = ds

            Dim PrintTool As New ReportPrintTool(rpt)
            ' The document is built before the wait dialog is hidden, so the dialog stays up for
            ' the whole report generation and the preview opens ready.
            PrintTool.Report.CreateDocument(False)
            waitdlg.Hide()
            PrintTool.ShowPreviewDialog()

        Catch ex As System.Exception
            waitdlg.Hide()
            Dim res As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0} ! {1}", My_Const.cst_ReadErrorText, ex.Message), My_Const.cst_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        waitdlg.Close()
    End Sub

    Private Sub rptUnitDues_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set before tsSummary is assigned below, so its Toggled handler returns without saving.
        lngJustStarting = True

        If GetSettingValue(cst_AlwaysShowFilterRow, "True") = "True" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        ' The group list is loaded first, because its count decides whether the group layout item
        ' is hidden.
        GroupSelector1.LoadData(True, True, 0, False)

        If GroupSelector1.GetGroupsCount() = 1 Then
            lciGroupsMulti.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

        UnitSelector1.LoadData(0)

        MultiDuesKindSelector1.LoadDuesKinds()

        Dim showDetail As String = GetSettingValue(cst_ShowSummary, "False")

        If showDetail = "True" Then
            Me.tsSummary.IsOn = True
        Else
            Me.tsSummary.IsOn = False
        End If

        Try
            ' The start date is filled with the minimum transaction date returned for the current
            ' end-date text. On failure an error is shown and the start text keeps its previous
            ' value.
            PersianDatePicker1.PersianText.Text = Core.Access.Database.GetMinimumTransactionDate(PersianDatePicker2.PersianText.Text, AppConnection)
        Catch ex As Exception
            Dim res As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0} ! {1}", My_Const.cst_ReadErrorText, ex.Message), My_Const.cst_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

        ' Keeps the first eight characters and appends 01. For a date text in yyyy/mm/dd form,
        ' this moves the start to day 01 of that month. The step runs even after a failed lookup
        ' above.
        PersianDatePicker1.PersianText.Text = String.Format("{0}01", PersianDatePicker1.PersianText.Text.Substring(0, 8))
        ' Cleared only after all controls are set, so later toggles by the user are saved.
        lngJustStarting = False

        'Select Unit after open
        If SelectedUnit > 0 Then
            UnitSelector1.EditValue = SelectedUnit
            ' PerformClick runs the same validation and query as a manual click on Calculate.
            btnCalc.PerformClick()
        End If

    End Sub

    Private Sub tsShowDetail_Toggled(sender As Object, e As EventArgs) Handles tsSummary.Toggled
        ' Ignores the toggle caused by Load restoring the stored value.
        If lngJustStarting = True Then Exit Sub
        If Me.tsSummary.IsOn Then
            Core.Access.Settings.SetSettingValue(cst_ShowSummary, "True", RegistryHelper.UserProfilePath, AppConnection.ConnectionString)

        Else
            Core.Access.Settings.SetSettingValue(cst_ShowSummary, "False", RegistryHelper.UserProfilePath, AppConnection.ConnectionString)
        End If
        ' After the write, all setting values are read again and assigned to A.l.LastReadSettings.
        A.l.LastReadSettings = Core.Access.Settings.GetAllSettingValues(AppConnection.ConnectionString)
    End Sub

    Private Sub SearchClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearGridLIst()
    End Sub

    Private Sub ClearGridLIst()
        ' Clearing the source also resets the footer label to the settled text, so a later print
        ' cannot carry the balance of an old range.
        grdResult.DataSource = Nothing
        colComment.SummaryItem.DisplayFormat = "تسویه"
    End Sub

    Private Sub Searchfilter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePicker1.DateChanged
        ClearGridLIst()
    End Sub

    Private Sub Searchfilter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePicker2.DateChanged
        ClearGridLIst()
    End Sub

#End Region

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        Try
            ' Reloads the unit grid for the newly chosen group. If the load fails, the previous
            ' list and selection stay in place.
            dt_units = Core.Access.Units.GetUnitsAsDataTable(GroupSelector1.EditValue, AppConnection.ConnectionString, True, Core.EmptyStatus.Both)
            grdUnits.DataSource = dt_units
            grdviewUnit.BestFitColumns()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        ' The single-unit print needs a chosen unit. It prints the rows currently in GridView1, so
        ' Calculate must have filled them for this unit.
        If UnitSelector1.EditValue = 0 Then
            XtraMessageBox.Show("انتخاب واحد ضروری است.", "خطای برنامه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim waitdlg As New WaitDialogForm("لطفا کمی صبر کنید ...", "در حال پردازش اطلاعات")

        Try

            Dim dsDues As New GozareshVahedDataSet

            Dim dr1 As DataRow = dsDues.Tables("نام واحد : ").NewRow
            If IO.File.Exists(RegistryHelper.ApplicationPath + "\logo.bmp") Then
                Try
                    dr1("Icon") = IO.File.ReadAllBytes(RegistryHelper.ApplicationPath + "\logo.bmp")
                Catch ex As Exception
                    dr1("Icon") = Nothing
                End Try
            End If
            dr1("Header") = GetSettingValue(cst_ApplicationName, "")

            Dim _UnitNum As String = ""
            ' Whether to prefix the group name is decided by asking the database for the group
            ' count, not by using GroupSelector1.
            If Core.Access.Groups.GetGroups(AppConnection.ConnectionString, 0).Count > 1 Then
                _UnitNum = String.Format("ایوان {0} - {1}", UnitSelector1.GroupName, UnitSelector1.UnitName)
            Else
                _UnitNum = UnitSelector1.UnitName
            End If
            dr1("شماره واحد") = _UnitNum
            ' The range text also lists the selected dues kinds, ahead of the start and end dates.
            dr1("Now") = String.Format("{0} - از {1} تا {2}", MultiDuesKindSelector1.GetSelectedItemsAsText, PersianDatePicker1.PersianText.Text, PersianDatePicker2.PersianText.Text)
            dr1("Now2") = Core.PersianTools.GetPersianDateTime(Date.Now)
            ' The footer copies the balance text last set on the comment column's summary by
            ' Calculate or by clearing.
            dr1("Footer") = colComment.SummaryItem.DisplayFormat
            dsDues.Tables("نام واحد : ").Rows.Add(dr1)

            Dim _CurrentControlAccountingId As Integer = -1
            ' RowCount and GetRowHandle walk the rows in their current view order, so the grid's
            ' active filter and sort carry into the print.
            For _r As Integer = 0 To GridView1.RowCount - 1
                waitdlg.Caption = "لطفا کمی صبر کنید ..."
                dr1 = dsDues.Tables("GozareshVahed").NewRow
                _CurrentControlAccountingId = GridView1.GetRowHandle(_r)
                dr1("شماره واحد") = _UnitNum
                dr1("عنوان") = GridView1.GetRowCellValue(_CurrentControlAccountingId, colTitle)
                dr1("مبلغ") = GridView1.GetRowCellValue(_CurrentControlAccountingId, colAmount)
                dr1("PaidAmount") = GridView1.GetRowCellValue(_CurrentControlAccountingId, colPaidAmount)
                If GridView1.GetRowCellValue(_CurrentControlAccountingId, colPaid) = True Then
                    dr1("پرداخت") = 1
                Else
                    dr1("پرداخت") = 0
                End If
                ' The comment is taken as display text, so it prints exactly as the grid shows it.
                dr1("توضیحات") = GridView1.GetRowCellDisplayText(_CurrentControlAccountingId, colComment)
                dr1("NotPaidAmount") = GridView1.GetRowCellValue(_CurrentControlAccountingId, colNotPaidAmount)
                dsDues.Tables("GozareshVahed").Rows.Add(dr1)
            Next

            Dim TenantsDuesReport As GozareshVahed

            ' Same layout choice as the multi-unit print: a custom layout file when the local
            ' setting is not at its default, otherwise the built-in report.
            If GetLocalSettingValue(cst_Kind_security, "(default)") <> "(default)" Then _
                    TenantsDuesReport = DevExpress.XtraReports.UI.XtraReport.FromFile(GetLocalSettingValue(cst_Kind_security, ""), True) Else _
            TenantsDuesReport = New GozareshVahed

            TenantsDuesReport.DataSource = dsDues

            Dim PrintTool As New ReportPrintTool(TenantsDuesReport)
            PrintTool.Report.CreateDocument(False)
            waitdlg.Hide()
            PrintTool.ShowPreviewDialog()
        Catch ex As Exception
            waitdlg.Hide()
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("{0} ! {1}", My_Const.cst_ReadErrorText, ex.Message), My_Const.cst_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
        waitdlg.Close()

    End Sub
    'Export the result grid to an Excel file
    Private Sub BarButtonItemExport2Excel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Only a confirmed file name is used, and the result grid is written to it in xlsx format.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
