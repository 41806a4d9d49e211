' Searches cost records using filters taken from the form's controls, shows them in a grid, and
' prints or previews them as a report. btnSearch_Click turns the period, paid-period, group,
' account, contractor, cost-kind and cheque-date choices into arguments for Reporting.CostReport,
' and copies the result into the first table of DataSet1, which the grid shows.
' ShowPreviewOrPrintDailyCostReport then takes either the grid's selected rows or every row of the
' RepositoryTableName table. From them it builds a new ListHazinehDataSet with one header row plus
' detail rows, and gives it to a report whose sort order follows the grid's. The search stores
' contractor ids in the contractor-name column, and the print step turns each non-null id into a
' name.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.IO
Imports DevExpress.Data

Partial Public Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Private Methods"
    ''' <summary>
    ''' Shows daily costs report before actually sends it to printer
    ''' </summary>
    ''' <param name="PrintDirectly">If True sends the report directly to printer; otherwise shows preview dialog.</param>
    ''' <remarks></remarks>
    Private Sub ShowPreviewOrPrintDailyCostReport(ByVal PrintDirectly As Boolean)
        ' The layout comes from a report file when the user setting asks for the logo version, and
        ' from the compiled ListHazineh class otherwise. Every later step fills whichever instance
        ' was chosen.
        Dim Report As Reports.ListHazineh
        If GetSettingValue(SysDirSetting.SystemDirectory & eparam.Separator & Settings.UseLogoInReports, Settings.UserSettingFileName) = Settings.SettingValue_Yes Then
            Report = DevExpress.XtraReports.UI.XtraReport.FromFile(GetSettingValue(Settings.LogoReportName, ""), True)
        Else
            Report = New Reports.ListHazineh
        End If

#Region "پر کردن دادههای گزارش"
        ' Collects the text printed in the report's parameter field. It starts with a label for
        ' the paid-status choice; values other than 1, 2, 3, 5 and 7 add no label here.
        Dim strPaidStatus As String = ""

        Select Case cmbPaidStatus.EditValue
            Case 1 'پرداختها
                strPaidStatus &= strPaidHazineh
            Case 3 'چکهای تأمین شده
                strPaidStatus &= strChequeHazineh
            Case 2 'چکهای واخواست
                strPaidStatus &= strDisHonoredCheques
            Case 5 '.دارای صورتحساب
                strPaidStatus &= strHasFactorCosts
            Case 7     'بیعانه
                strPaidStatus &= strInvoiceCost
        End Select

        ' پر کردن فیلد پارامترهای گزارش
        Dim strDateFrom As String = ""
        Dim strDateTo As String = ""
        ' Now is read once, so every relative range below ends on the same moment even if the
        ' method runs past midnight.
        Dim dtToday As Date = Now

        ' Indexes 0 to 6 give a from/to range. Any higher index prints only an end date of today,
        ' matching the search, where index 7 leaves both dates empty.
        If cmbPeriod.SelectedIndex < 7 Then
            ' تعیین وضعیت تاریخ در پارامتر به گزارش
            Select Case cmbPeriod.SelectedIndex
                Case 0     'امروز
                    strDateFrom = PersianTools.GetPersianDate(dtToday)
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 1     'هفته گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddDays(-7))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 2     '۱ ماه گذشته
                    ' AddMonths clamps to the month's last day. For example, the 31st minus one
                    ' month in a 30-day month gives the 30th, so month ranges are calendar months,
                    ' not fixed day counts.
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-1))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 3     '۳ماه گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-3))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 4     '۶ ماه گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-6))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 5     'یک سال گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-12))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 6     'محدوده
                    ' A custom range copies the pickers' Persian text as entered, so the report
                    ' shows whatever text the pickers hold, unchanged.
                    strDateFrom = PersianDatePickerFrom.PersianText.Text
                    strDateTo = PersianDatePickerTo.PersianText.Text
            End Select
            ' نمایش محدوده تاریخ در پارامتر به گزارش
            strPaidStatus &= String.Format(rptHazinehParamPeriod, strDateFrom, strDateTo)
        Else
            ' تعیین و نمایش فقط تا تاریخ در پارامتر به گزارش
            strDateTo = PersianTools.GetPersianDate(dtToday)
            strPaidStatus &= String.Format(rptHazinehParamPeriod2, strDateTo)
        End If

        ' نمایش بازه تاریخ پرداخت در صورت انتخاب یکی از گزینه هایی که تاریخ پرداخت در نظر گرفته می شود
        Dim strPaidFrom As String
        Dim strPaidTo As String
        ' Paid status 4 skips both the paid-status name and the paid-date range, so that option
        ' adds nothing about payment to the parameter text.
        If cmbPaidStatus.EditValue <> System.Convert.ToByte(4) Then
            strPaidStatus &= rptHazinehParamPaidStatus & cmbPaidStatus.SelectedItem.ToString
            ' The paid range follows the same index rules as the main period. An index of 7 or
            ' more adds no paid range at all.
            If cmbPaidPeriod.SelectedIndex < 7 Then
                strPaidFrom = ""
                strPaidTo = ""
                Select Case cmbPaidPeriod.SelectedIndex
                    Case 0 'امروز
                        strPaidFrom = PersianTools.GetPersianDate(dtToday)
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 1     'هفته گذشته
                        strPaidFrom = PersianTools.GetPersianDate(dtToday.AddDays(-7))
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 2     '۱ ماه گذشته
                        strPaidFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-1))
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 3     '۳ماه گذشته
                        strPaidFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-3))
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 4     '۶ ماه گذشته
                        strPaidFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-6))
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 5     'یک سال گذشته
                        strPaidFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-12))
                        strPaidTo = PersianTools.GetPersianDate(dtToday)
                    Case 6     'محدوده
                        strPaidFrom = PersianDatePickerPaidFrom.PersianText.Text
                        strPaidTo = PersianDatePickerPaidTo.PersianText.Text
                End Select
                strPaidStatus &= String.Format(rptHazinehParamPeriod, strPaidFrom, strPaidTo)
            End If
        End If

        ' The group is named only for values above 1, while the search filters on any value above
        ' 0. A group value of 1 therefore filters the data without being printed.
        If GroupSelector1.EditValue > 1 Then
            ' Each optional part adds a separator only when text already exists, so the parameter
            ' text never starts with a separator.
            If strPaidStatus.Length > 0 Then
                strPaidStatus &= rptHazinehParamPaidSeperator
            End If
            strPaidStatus += rptHazinehParamSearchGroup & GroupSelector1.GetSelectedGroupName()
        End If
        If cmbAccounts.EditValue > 0 Then
            Dim selectedAccount As ImageComboBoxItem = cmbAccounts.SelectedItem
            If strPaidStatus.Length > 0 Then
                strPaidStatus &= rptHazinehParamPaidSeperator
            End If
            strPaidStatus &= rptHazinehParamAccountName & selectedAccount.Description
        End If
        If strPaidStatus.Length > 0 Then
            strPaidStatus &= rptHazinehParamPaidSeperator
        End If
        ' The cost-kind text is always appended, even when no other filter was written before it.
        strPaidStatus &= rptHazinehParamCostKind & MultiCostKindSelector1.GetSelectedItemsAsText()

        If ContractorSelector1.EditValue > 0 Then
            If strPaidStatus.Length > 0 Then
                strPaidStatus &= rptHazinehParamPaidSeperator
            End If
            strPaidStatus &= rptHazinehParamContractorFilter & ContractorSelector1.PersonName
        End If

        ' The header row carries the company name, the parameter text, the logo bytes and a print
        ' timestamp. The report reads them from the single row of the main table.
        Dim CampanyName As String = GetSettingValue(Settings.CompanyName, Settings.UserSettingFileName)

        Dim ds As New Reports.ListHazinehDataSet
        ds.Tables(rptListHazinehDataSetTableName).Rows.Clear()
        ds.Tables(rptHazinehDataSetSub1Name).Rows.Clear()
        Dim row As System.Data.DataRow = ds.Tables(rptListHazinehDataSetTableName).NewRow
        row(rptHazinehDataSetCampanyName) = CampanyName
        row(rptHazinehDataSetParameters) = strPaidStatus
        ' A missing logo file leaves the icon column unset. A read failure stores Nothing, so the
        ' report is still produced without a logo.
        If System.IO.File.Exists(A.k.ProgramFolder & eparam.Separator & Settings.LogoName) Then
            Try
                row(rptHazinehDataSetIcon) = System.IO.File.ReadAllBytes(A.k.ProgramFolder & eparam.Separator & Settings.LogoName)
            Catch ex As Exception
                row(rptHazinehDataSetIcon) = Nothing
            End Try
        End If

        ' The column named by rptHazinehDataSetPaidFrom receives the current Persian date and
        ' time, not a paid-from date.
        row(rptHazinehDataSetPaidFrom) = PersianTools.GetPersianDateTime(DateTime.Now)

        ds.Tables(rptListHazinehDataSetTableName).Rows.Add(row)

        ' انتقال دادههایی که برای گزارش انتخاب شده اند
        If tsShowSelector.IsOn Then

            ' With the selector on, only highlighted rows are copied, in the order GetSelectedRows
            ' returns their row handles. Values are read through the view, so they come from the
            ' displayed rows.
            Dim selectedRows() As Integer = GridView1.GetSelectedRows()
            For i As Integer = 0 To selectedRows.Length - 1
                row = ds.Tables(rptHazinehDataSetSub1Name).NewRow

                row(rptHazinehDataSetSub1CostCode) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostCode)

                row(rptHazinehDataSetSub1CostTitle) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostTitle)

                row(rptHazinehDataSetSub1Receiver) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1Receiver)

                row(rptHazinehDataSetSub1CostDate) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostDate)
                row(rptHazinehDataSetSub1CostAmount) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostAmount)

                row(rptHazinehDataSetSub1CostRemain) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostRemain)

                row(rptHazinehDataSetSub1Id) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1Id)

                row(rptHazinehDataSetSub1ChequeDate) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1ChequeDate)
                row(rptHazinehDataSetSub1ChequeNo) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1ChequeNo)

                row(rptHazinehDataSetSub1InsertIModify) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1InsertIModify)

                row(rptHazinehDataSetSub1CostKind) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1CostKind)

                ' The follow-up column receives the value of the Id column, which is separate from
                ' the cost id copied just above.
                row(rptHazinehDataSetSub1CostFollowUp) = GridView1.GetRowCellValue(selectedRows(i), cNameOf.Id)

                ' A null contractor is copied through as DBNull. Otherwise the stored contractor
                ' id is resolved to a person name with one database query per row.
                If IsDBNull(GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1ContractorName)) Then
                    row(rptHazinehDataSetSub1ContractorName) = GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1ContractorName)
                Else
                    row(rptHazinehDataSetSub1ContractorName) = Persons.GetNameOf(GridView1.GetRowCellValue(selectedRows(i), rptHazinehDataSetSub1ContractorName), g_Connection.ConnectionString)
                End If

                ds.Tables(rptHazinehDataSetSub1Name).Rows.Add(row)
            Next
        Else
            ' With the selector off, every row of the RepositoryTableName table is copied in table
            ' order. Grid filtering does not apply here; only the sort fields set below shape the
            ' printed order.
            For Each dataRow As DataRow In DataSet1.Tables(RepositoryTableName).Rows
                row = ds.Tables(rptHazinehDataSetSub1Name).NewRow

                row(rptHazinehDataSetSub1CostCode) = dataRow(rptHazinehDataSetSub1CostCode)

                row(rptHazinehDataSetSub1CostTitle) = dataRow(rptHazinehDataSetSub1CostTitle)

                row(rptHazinehDataSetSub1Receiver) = dataRow(rptHazinehDataSetSub1Receiver)

                row(rptHazinehDataSetSub1CostDate) = dataRow(rptHazinehDataSetSub1CostDate)
                row(rptHazinehDataSetSub1CostAmount) = dataRow(rptHazinehDataSetSub1CostAmount)

                row(rptHazinehDataSetSub1CostRemain) = dataRow(rptHazinehDataSetSub1CostRemain)

                row(rptHazinehDataSetSub1Id) = dataRow(rptHazinehDataSetSub1Id)

                row(rptHazinehDataSetSub1ChequeDate) = dataRow(rptHazinehDataSetSub1ChequeDate)
                row(rptHazinehDataSetSub1ChequeNo) = dataRow(rptHazinehDataSetSub1ChequeNo)

                row(rptHazinehDataSetSub1InsertIModify) = dataRow(rptHazinehDataSetSub1InsertIModify)

                row(rptHazinehDataSetSub1CostKind) = dataRow(rptHazinehDataSetSub1CostKind)

                row(rptHazinehDataSetSub1CostFollowUp) = dataRow(cNameOf.Id)

                If IsDBNull(dataRow(rptHazinehDataSetSub1ContractorName)) Then
                    row(rptHazinehDataSetSub1ContractorName) = dataRow(rptHazinehDataSetSub1ContractorName)
                Else
                    ' CInt requires the contractor column to hold a numeric id, as the search
                    ' stores it. A non-numeric value would throw here.
                    row(rptHazinehDataSetSub1ContractorName) = Persons.GetNameOf(CInt(dataRow(rptHazinehDataSetSub1ContractorName)), g_Connection.ConnectionString)
                End If

                ds.Tables(rptHazinehDataSetSub1Name).Rows.Add(row)
            Next
        End If
#End Region

        ' The new dataset replaces any earlier source, and the detail band is pointed at
        ' RepositoryTableName as its data member.
        Report.DataSource = Nothing
        Report.DataSource = ds
        Report.DetailReport.DataSource = Nothing
        Report.DetailReport.DataMember = RepositoryTableName

        ' تعیین مرتب سازی بر اساس ستونهای انتخابی گرید
        If GridView1.SortedColumns.Count > 0 Then
            Report.Detail.SortFields.Clear()
            ' تعیین مرتب سازی گزارش بر اساس آنچه در گرید نماش داده می شود
            For i As Integer = 0 To GridView1.SortedColumns.Count - 1
                If GridView1.SortedColumns(i).SortOrder = ColumnSortOrder.Ascending Then
                    Report.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField(GridView1.SortedColumns(i).FieldName, DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                Else
                    Report.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField(GridView1.SortedColumns(i).FieldName, DevExpress.XtraReports.UI.XRColumnSortOrder.Descending))
                End If
            Next
        Else
            ' With no grid sort, the report's first existing sort field is reused and set to Id
            ' ascending, so it must already define at least one sort field.
            Report.Detail.SortFields(0).FieldName = cNameOf.Id
            Report.Detail.SortFields(0).SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
        End If

        ' Both branches build the document in the foreground before showing it. One opens a
        ' preview window; the other opens the print dialog.
        If Not PrintDirectly Then
            Dim ptool As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
            ptool.Report.CreateDocument(False)
            ptool.ShowPreviewDialog()
        Else
            Dim ptool As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
            ptool.Report.CreateDocument(False)
            ptool.PrintDialog()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' Old rows are cleared first so repeated searches do not pile up. If an error follows,
            ' the table is left empty or partly filled.
            DataSet1.Tables(0).Rows.Clear()

            Dim CostKindMaster As Integer = 0
            Dim AccountId As Integer = 0
            Dim SelectedItems As MultiCostKindSelectedItems = MultiCostKindSelector1.GetSelectedItems
            Dim ContractorId As Integer = 0

            ' Zero means no filter for the group, account and contractor values, because that is
            ' what CostReport receives when nothing is chosen.
            If GroupSelector1.EditValue > 0 Then
                CostKindMaster = GroupSelector1.EditValue
            End If

            ' SelectedIndex above -1 means an account item is chosen; its EditValue is the id
            ' passed to the query.
            If cmbAccounts.SelectedIndex > -1 Then
                AccountId = cmbAccounts.EditValue
            End If

            Dim strDateFrom As String = ""
            Dim strDateTo As String = ""
            Dim dtToday As Date = Now
            ' تعیین محدوده تاریخ
            Select Case cmbPeriod.SelectedIndex
                Case 0     'امروز
                    strDateFrom = PersianTools.GetPersianDate(dtToday)
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 1     'هفته گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddDays(-7))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 2     '۱ ماه گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-1))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 3     '۳ماه گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-3))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 4     '۶ ماه گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-6))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 5     'یک سال گذشته
                    strDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-12))
                    strDateTo = PersianTools.GetPersianDate(dtToday)
                Case 6     'محدوده
                    strDateFrom = PersianDatePickerFrom.PersianText.Text
                    strDateTo = PersianDatePickerTo.PersianText.Text
                ' Index 7 leaves both dates empty, which is the value passed to CostReport for
                ' that choice.
                Case 7     'تا تاریخ
            End Select

            Dim PaidDateFrom As String = ""
            Dim PaidDateTo As String = ""
            ' The paid range uses the same index rules. An index of 7 or more leaves both paid
            ' dates empty.
            Select Case cmbPaidPeriod.SelectedIndex
                Case 0     'امروز
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday)
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 1     'هفته گذشته
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday.AddDays(-7))
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 2     '۱ ماه گذشته
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-1))
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 3     '۳ماه گذشته
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-3))
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 4     '۶ ماه گذشته
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-6))
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 5     'یک سال گذشته
                    PaidDateFrom = PersianTools.GetPersianDate(dtToday.AddMonths(-12))
                    PaidDateTo = PersianTools.GetPersianDate(dtToday)
                Case 6     'محدوده
                    PaidDateFrom = PersianDatePickerPaidFrom.PersianText.Text
                    PaidDateTo = PersianDatePickerPaidTo.PersianText.Text
            End Select


            If ContractorSelector1.EditValue > 0 Then
                ContractorId = ContractorSelector1.EditValue
            End If

            ' With the cheque toggle off, all cheques are included. When it is on, the radio group
            ' picks filtering by due date (index 0) or by the date the cheque was paid (any other
            ' index).
            Dim ReportCheckChequeDate As ChequeStatus
            If tsCheckChequeDate.IsOn Then
                If rdgrpChequeDateType.SelectedIndex = 0 Then ' تاریخ چک
                    ReportCheckChequeDate = ChequeStatus.ChequeDueDate
                Else
                    ' تاریخ تأمین شدگی چک ها
                    ReportCheckChequeDate = ChequeStatus.ChequePayedDate
                End If
            Else
                ReportCheckChequeDate = ChequeStatus.all
            End If

            ' The group-by index is shifted by one before the call, so the first list item is sent
            ' as 1. The search, period and toggle choices all pass straight through to this single
            ' query.
            Dim CostsData As DataTable = Reporting.CostReport(SelectedItems.SelectedCostTypes, SelectedItems.SelectedCostKinds, ReportCheckChequeDate, CInt(cmbPaidStatus.EditValue), False, strDateFrom, strDateTo, tsGroupBy.IsOn, cmbGroupBy.SelectedIndex + 1, g_Connection.ConnectionString, PaidDateFrom, PaidDateTo, CostKindMaster, AccountId, ContractorId, tsWithTopGroup.IsOn, tsWithGroup.IsOn, True)

            Dim row As System.Data.DataRow
            Dim strTemp As String
            For i As Integer = 0 To CostsData.Rows.Count - 1
                row = DataSet1.Tables(0).NewRow

                row(rptHazinehDataSetSub1CostCode) = CostsData.Rows(i)(cNameOf.CostCode)
                ' With the ID toggle on, the cost code gets the record id appended in parentheses.
                ' For example, code A12 with id 5 becomes A12(5). A null id leaves the code
                ' unchanged.
                If tsShowID.IsOn = True Then
                    If IsDBNull(CostsData.Rows(i)(cNameOf.Id)) = False Then
                        row(rptHazinehDataSetSub1CostCode) &= "(" & CostsData.Rows(i)(cNameOf.Id) & ")"
                    End If
                End If
                row(rptHazinehDataSetSub1CostDate) = CostsData.Rows(i)(cNameOf.CostDate)

                row(rptHazinehDataSetSub1Receiver) = CostsData.Rows(i)(cNameOf.Receiver)
                row(rptHazinehDataSetSub1CostAmount) = CostsData.Rows(i)(cNameOf.CostAmount)

                row(rptHazinehDataSetSub1CostTitle) = CostsData.Rows(i)(cNameOf.CostTitle)
                ' The contractor-name column receives the contractor id at this stage. The print
                ' routine converts it into a name with Persons.GetNameOf.
                row(rptHazinehDataSetSub1ContractorName) = CostsData.Rows(i)(cNameOf.ContractorId)

                row(rptHazinehDataSetSub1CostRemain) = CostsData.Rows(i)(cNameOf.CostRemain)

                row(rptHazinehDataSetSub1Id) = CostsData.Rows(i)(cNameOf.CostId)

                row(rptHazinehDataSetSub1ChequeDate) = CostsData.Rows(i)(cNameOf.ChequeDate)
                row(rptHazinehDataSetSub1ChequeNo) = CostsData.Rows(i)(cNameOf.ChequeNo)

                row(rptHazinehDataSetSub1InsertIModify) = CostsData.Rows(i)(InsertIModifyUserField)
                row(rptHazinehDataSetSub1CostKind) = CostsData.Rows(i)(cNameOf.CostKind)
                ' The follow-up column keeps the Id value, while the Id column itself holds
                ' CostId. The print routine copies both columns separately.
                row(rptHazinehDataSetSub1CostFollowUp) = CostsData.Rows(i)(cNameOf.Id)

                DataSet1.Tables(0).Rows.Add(row)
            Next

            ' The grid is rebound to the refilled table and the columns are resized to fit the new
            ' content.
            grdResult.DataSource = DataSet1.Tables(0)

            GridView1.BestFitColumns()

            ' The last "from" date is saved per user only when the calendar setting matches
            ' PersianCalenderSetting. All settings are then reloaded into A.l.LastReadSettings so
            ' later reads see the saved value.
            strTemp = GetSettingValue(SearchCalender, FeaturesSettingsFileName)
            If strTemp = PersianCalenderSetting Then

                Settings.SetSettingValue(CostLastFromDateSetting, PersianDatePickerFrom.PersianText.Text, A.k.UserId, g_Connection.ConnectionString)

                A.l.LastReadSettings = Settings.GetAllSettingValues(g_Connection.ConnectionString)
            End If

        Catch ex As Exception
            ' Any failure during the query or the copy is shown as an error box built from the
            ' resource strings and the exception message, and the search ends there.
            XtraMessageBox.Show(System.String.Format(rsglbErrorGetRecords, rsglbDailyCost, ex.Message), rsglbErrGEeneralCaptin, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LoadContractorsLookup()
        ' The contractor list is loaded once and kept in g_ContractorsList. Later calls reuse it,
        ' so contractors added afterwards appear only after that variable is reset to Nothing.
        If IsNothing(g_ContractorsList) Then g_ContractorsList = PersonUnit.GetPersonsWithUnits(False, cNameOf.PersonName, g_Connection.ConnectionString, 0, 0, 0, False, PersonType.Contractor, True, PersonType.Contractor, True, False, 0, False)
        ' Binding the shared list to the grid's lookup editor is what lets the contractor ids
        ' stored by the search be shown through that editor.
        RepositoryItemSearchLookUpEditContractor.DataSource = g_ContractorsList
    End Sub

#End Region

End Class
