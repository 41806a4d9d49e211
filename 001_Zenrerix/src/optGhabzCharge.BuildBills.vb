Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.Reports
Imports SD.LLBLGen.Pro.ORMSupportClasses

Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the charge bills for the rows selected in either the unit grid or the person grid,
    ''' chosen by cmbDueFor. When pdfFolder is empty, every bill goes into one dataset and the
    ''' report is previewed at the end. When pdfFolder is a folder path, each bill is exported to
    ''' that folder as its own PDF and the folder is opened afterwards. A bill is the set of rows in the dataset tables
    ''' that share one GhabzNO value, so every table filled for a bill must use the same key.
    ''' </summary>
    Private Sub CreateGhabz(Optional ByVal pdfFolder As String = "")
        ' The wait dialog lives for the whole method inside the Using block. Its Caption is
        ' updated for each unit or person so the user can follow progress, and Hide is called near
        ' the end before any modal window opens. Every table declared below starts empty. A
        ' section whose toggle is off therefore leaves its table with no rows, and the per-bill
        ' loops then add nothing for that section.
        Using waitDialog As New DevExpress.Utils.WaitDialogForm("در حال آماده سازی صورتحساب ها...", "لطفا صبر کنید")
            ' oRow is reused for every new row of every dataset table. Each section first assigns
            ' NewRow from its own table and then sets columns, so a row is always added to the
            ' same table that created it. Reading oRow after a section ends gives whatever row
            ' that section built last.
            Dim oRow As DataRow
            ' rowIndexes holds the selected row handles of whichever grid is billed: GridView2 in
            ' unit mode, GridView1 in person mode. The main loops read it by position, so the
            ' bills come out in selection order.
            Dim rowIndexes() As Integer
            ' oDtExpensePortions receives the divided portions of one month when the period
            ' setting allows it. When it has any rows, it takes priority over oDtAllExpenses in
            ' both unit mode and person mode.
            Dim oDtExpensePortions As New DataTable
            ' oDtExpenses is the per-bill copy of the matching expense rows. It is replaced for
            ' every unit, or every unit of a person, by ToTable on a filtered view, so rows never
            ' carry over between bills.
            Dim oDtExpenses As New DataTable
            ' oDtAllExpenses is filled only on the date-range path, that is, when no divided
            ' portions were found and a start date could be computed. Otherwise it stays an empty
            ' table, and the fallback expense branches skip it because its row count is zero.
            Dim oDtAllExpenses As New DataTable
            Dim dt As DataTable = Zenrerix.Core.Access.UnitAssets.List(0, Method.Connection.ConnectionString)
            ' oDtAssets is loaded once for the selected year and month. Each unit's bill then
            ' filters it by UnitId, and the filtered copy goes into oDtAllAssets.
            Dim oDtAssets As New DataTable
            Dim oDtAllAssets As New DataTable
            ' oDtAssetTypes supplies the Title for each asset's UnitAssetTypeId in the unit asset
            ' section. It is loaded only when the unit asset toggle is on, which is also the only
            ' case in which that section reads it.
            Dim oDtAssetTypes As New DataTable
            ' به دست آوردن شماره و تاریخ قبض
            Dim ghabzNo As String = "صورتحساب شارژ بر اساس سند حسابداری."
            ' When this toggle is off, both expense tables stay empty and no expense rows are
            ' printed.
            If tsPrintExpenseList.IsOn Then
                ' ماه جاری را تعیین می کنیم
                Dim year As Integer = txtYear.Text
                ' SelectedIndex is zero-based, so adding one gives a month from 1 to 12.
                Dim month As Integer = cmbMonth.SelectedIndex + 1
                ' Portions are loaded only when this setting is "1091", which uses the selected
                ' month, or "0", which uses the previous month. Any other value leaves
                ' oDtExpensePortions empty, so the date-range path below is used.
                Dim chargePeriod As String = Method.SettingValue("55", "")
                ' The Select has no Case Else. For any value other than the two listed, ghabzNo
                ' keeps its default caption and oDtExpensePortions stays an empty table, so the
                ' date-range branch below decides what is loaded.
                Select Case chargePeriod
                    ' For "1091" the period is the month chosen in cmbMonth. ghabzNo becomes the
                    ' month item, a fixed word and the year text. Every bill later copies this
                    ' text into its UnitArea column.
                    Case "1091"
                        ghabzNo = cmbMonth.SelectedItem & " ماه " & txtYear.Text
                        ' The period is passed as year and zero-padded month, so month 3 becomes
                        ' ".../03". GroupByType is the combo index plus one.
                        oDtExpensePortions = Zenrerix.Core.Access.CostDivisionByParameter.GetPortionsOf(Method.Connection.ConnectionString, 0, 0, _
                                            year.ToString & "/" & month.ToString("00"), 0, 0, DivisionStatus.Divided, chkSameCostsAsOne.Checked, CType(cmbGroupExpensesBy.SelectedIndex + 1, GroupByType))
                    ' For "0" the previous month's portions are loaded, but ghabzNo is not changed
                    ' here. The bill keeps the default caption unless the date-range path below
                    ' replaces it, and in the previous-month cases it never does.
                    Case "0"
                        ' ماه قبل
                        Dim previousMonth As Integer = 0
                        Dim previousYear As Integer = 0
                        Dim previousMonthCaption As String = ""
                        ' The first month wraps to the twelfth month of the previous year.
                        If month = 1 Then
                            ' For the first month of year yyyy this gives month 12 of year yyyy
                            ' minus one, so the period string becomes "(yyyy-1)/12" after padding.
                            previousMonth = 12
                            previousYear = year - 1
                        Else
                            ' Any other month steps back by one within the same year, so month 7
                            ' gives "yyyy/06" once ToString("00") pads it.
                            previousMonth = month - 1
                            previousYear = year
                        End If
                        ' This is the same call as in the "1091" case except for the period
                        ' string. Both pass zeros for the other filters, DivisionStatus.Divided,
                        ' the chkSameCostsAsOne flag, and the GroupByType made from the combo
                        ' index plus one.
                        oDtExpensePortions = Zenrerix.Core.Access.CostDivisionByParameter.GetPortionsOf(Method.Connection.ConnectionString, 0, 0, _
                                            previousYear.ToString & "/" & previousMonth.ToString("00"), 0, 0, DivisionStatus.Divided, chkSameCostsAsOne.Checked, CType(cmbGroupExpensesBy.SelectedIndex + 1, GroupByType))
                End Select

                ' When no divided portions exist for the period, expenses are built from a date
                ' range instead.
                If oDtExpensePortions.Rows.Count = 0 Then
                    ' تعیین تاریخ شروع و پایان صورتحساب
                    Dim ghabzStartDate As String = ""
                    Dim ghabzEndDate As String = ""
                    Dim comparePrevActionGhabzStartDate As String = ""
                    Dim comparePrevActionGhabzEndDate As String = ""
                    ' The range-type setting is read only on this path. Its value decides how the
                    ' bill dates and the compare dates are derived from the selected month or the
                    ' previous one. The comparison below uses the lowercased text.
                    Dim ghabzDateRangeType As String = Method.SettingValue("7606", "").ToLower
                    ' daysInMonted holds the length of the billed month from
                    ' Functions.GetDaysNumberOfMonth and supplies the end day of ghabzEndDate in
                    ' every case that sets a range.
                    Dim daysInMonted As Integer
                    ' The setting is lowercased before the comparison. Only the exact value
                    ' "16328" chooses this range type; every other value takes the Else branch.
                    If ghabzDateRangeType = "16328" Then
                        ' In this range type the period setting chooses the month. A value other
                        ' than "1091" and "0" matches no case, so all four dates stay empty and
                        ' the later check skips the expense query.
                        Select Case chargePeriod
                            Case "1091"
                                ' Only the "1091" case renames ghabzNo here. The previous-month
                                ' case keeps the caption already set, which for "0" is still the
                                ' default.
                                ghabzNo = cmbMonth.SelectedItem & " ماه " & txtYear.Text
                                ' selectedYear is parsed from the text box again and has the same
                                ' value as year. It is used only for the month-length lookup.
                                Dim selectedYear As Integer = txtYear.Text
                                ' The end day is the month length from GetDaysNumberOfMonth, so a
                                ' 30-day month ends at "/30". The month is zero-padded here.
                                daysInMonted = Functions.GetDaysNumberOfMonth(selectedYear, cmbMonth.SelectedIndex + 1)
                                ' The start is always day "01" of the billed month. For month 3 of
                                ' year yyyy it is "yyyy/03/01".
                                ghabzStartDate = year.ToString & "/" & month.ToString("00") & "/01"
                                ' For a 31-day month the bill range runs from "yyyy/03/01" to
                                ' "yyyy/03/31". The end day comes straight from
                                ' daysInMonted.ToString.
                                ghabzEndDate = year.ToString & "/" & month.ToString("00") & "/" & daysInMonted.ToString
                                ' In this range type the compare range is the same as the bill
                                ' range.
                                comparePrevActionGhabzStartDate = ghabzStartDate
                                comparePrevActionGhabzEndDate = ghabzEndDate
                            ' In the previous-month case of the first range type, the month wrap
                            ' is worked out again on its own, with the same rule as in the
                            ' portions block above.
                            Case "0"
                                Dim previousMonth As Integer = 0
                                Dim previousYear As Integer = 0
                                Dim previousMonthCaption As String = ""
                                If month = 1 Then
                                    previousMonth = 12
                                    previousYear = year - 1
                                Else
                                    previousMonth = month - 1
                                    previousYear = year
                                End If
                                ' previousMonthCaption gets a leading zero for one-digit months,
                                ' which gives the same text as previousMonth.ToString("00"). The
                                ' date strings below pad the month with ToString("00") themselves.
                                If previousMonth.ToString.Length = 1 Then
                                    previousMonthCaption = "0" & previousMonth.ToString
                                Else
                                    previousMonthCaption = previousMonth.ToString
                                End If
                                ' The month length is looked up for the previous month and its own
                                ' year, so a wrap from the first month uses the twelfth month of
                                ' the prior year.
                                daysInMonted = Functions.GetDaysNumberOfMonth(previousYear, previousMonth)
                                ghabzStartDate = previousYear.ToString & "/" & previousMonth.ToString("00") & "/01"
                                ghabzEndDate = previousYear.ToString & "/" & previousMonth.ToString("00") & "/" & daysInMonted.ToString
                                ' Here too the compare range is identical to the bill range, so
                                ' both the start and the end compare dates cover the whole
                                ' previous month.
                                comparePrevActionGhabzStartDate = ghabzStartDate
                                comparePrevActionGhabzEndDate = ghabzEndDate
                        End Select
                    Else
                        ' This is the range type for any setting value other than "16328". A
                        ' period setting of "0" bills the previous month, and every other value,
                        ' including "1091" and an empty one, bills the selected month.
                        Select Case chargePeriod
                            Case "0"
                                Dim previousMonth As Integer = 0
                                Dim previousYear As Integer = 0
                                Dim previousMonthCaption As String = ""
                                If month = 1 Then
                                    previousMonth = 12
                                    previousYear = year - 1
                                Else
                                    previousMonth = month - 1
                                    previousYear = year
                                End If
                                If previousMonth.ToString.Length = 1 Then
                                    previousMonthCaption = "0" & previousMonth.ToString
                                Else
                                    previousMonthCaption = previousMonth.ToString
                                End If
                                ' The month length again comes from the previous month and its
                                ' year, so month 1 of year yyyy bills the twelfth month of year
                                ' yyyy minus one.
                                daysInMonted = Functions.GetDaysNumberOfMonth(previousYear, previousMonth)
                                ghabzStartDate = previousYear.ToString & "/" & previousMonth.ToString("00") & "/01"
                                ghabzEndDate = previousYear.ToString & "/" & previousMonth.ToString("00") & "/" & daysInMonted.ToString
                                ' When billing the previous month in the second range type, the
                                ' bill covers the previous month, but both compare dates are the
                                ' first day of the selected month. A bill for month 4 compares at
                                ' "yyyy/05/01".
                                comparePrevActionGhabzStartDate = String.Format("{0}/{1}/01", year, month.ToString("00"))
                                comparePrevActionGhabzEndDate = comparePrevActionGhabzStartDate
                            ' Case Else also catches "1091". In this range type, "1091" and
                            ' unknown values alike bill the selected month and set ghabzNo to the
                            ' month caption.
                            Case Else
                                ghabzNo = cmbMonth.SelectedItem & " ماه " & txtYear.Text
                                ' For the fifth month with 31 days, the range is "yyyy/05/01" to
                                ' "yyyy/05/31" and both compare dates become "yyyy/05/31".
                                daysInMonted = Functions.GetDaysNumberOfMonth(year, month)
                                ghabzStartDate = year.ToString & "/" & month.ToString("00") & "/01"
                                ghabzEndDate = year.ToString & "/" & month.ToString("00") & "/" & daysInMonted.ToString
                                ' Here both compare dates are the last day of the bill's month.
                                comparePrevActionGhabzStartDate = ghabzEndDate
                                comparePrevActionGhabzEndDate = ghabzEndDate
                        End Select
                    End If

                    ' ghabzStartDate stays empty only in the first range type when the period
                    ' setting is neither "1091" nor "0". In that case no expenses are loaded.
                    If ghabzStartDate <> "" Then
                        ' The unit and template lists are passed empty. Rows are narrowed to each
                        ' unit later by UnitId.
                        Dim selectedUnitsId As New List(Of Integer)
                        Dim selectedTemplateIds As New List(Of Integer)
                        ' One is added to the helper's day count for the range, so both the start
                        ' day and the end day are counted when the helper returns the plain
                        ' difference.
                        oDtAllExpenses = Zenrerix.Core.Access.CostDivisionByParameter.GetPortions(selectedUnitsId, selectedTemplateIds, ghabzStartDate, ghabzEndDate, comparePrevActionGhabzStartDate, comparePrevActionGhabzEndDate, _
                                                                                               CInt(PersianTools.GetDaysNumberBetweenTwoDate(ghabzStartDate, ghabzEndDate) + 1), _
                                                                                               PersonType.Owner, chkSameCostsAsOne.Checked, CType(cmbGroupExpensesBy.SelectedIndex + 1, GroupByType), False, False, Method.Connection.ConnectionString)
                    End If
                End If
            End If
            ' چاپ اقلام واحدی
            If tsPrintUnitAssets.IsOn Then
                ' تعیین اقلام واحدی برای سال و ماه جاری
                oDtAssets = Zenrerix.Core.Access.UnitAssets.ListOfUnitAssetChargeDetail(txtYear.Text & "/" & (cmbMonth.SelectedIndex + 1).ToString("00"), Method.Connection.ConnectionString)
                ' تعیین نوع اقلام واحدی
                oDtAssetTypes = Zenrerix.Core.Access.UnitAssetTypes.List(Method.Connection.ConnectionString)
            End If
            ' oDtAllDiscounts holds every discount in the window computed below. Each bill later
            ' copies only its own rows through a RowFilter on the table's DefaultView. When the
            ' discount toggle is off, it stays empty.
            Dim oDtAllDiscounts As New DataTable
            ' oDtDiscounts is the per-bill filtered copy. It is replaced in turn for the owner,
            ' the tenant or the person, so each loop reads only the rows of the current filter.
            Dim oDtDiscounts As New DataTable
            ' Discounts are fetched once, for a window from the first day of the previous month to
            ' the first day of the selected month. SelectedIndex is zero-based, so it already
            ' equals the previous month's number. For the fifth month the window is "yyyy/04/01"
            ' to "yyyy/05/1". For the first month, the from value is the previous year followed by
            ' "*".
            If tsPrintDiscounts.IsOn = True Then
                Dim strFromDate As String = ""
                If cmbMonth.SelectedIndex = 0 Then
                    strFromDate = CStr(Convert.ToInt32(txtYear.Text) - 1) & "*"
                Else
                    strFromDate = txtYear.Text & "/" & cmbMonth.SelectedIndex.ToString("00") & "/01"
                End If
                Dim sTo As String = txtYear.Text & "/" & (cmbMonth.SelectedIndex + 1).ToString("00") & "/1"
                ' The trailing arguments are zeros, False flags and empty strings, and the call
                ' receives no unit or person, so all discounts of the window come back at once.
                ' They are narrowed to a unit or person per bill later.
                oDtAllDiscounts = Zenrerix.Core.Access.Discounts.GetDiscounts(strFromDate, sTo, Method.Connection.ConnectionString, 0, 0, 0, False, False, "", "")
            End If
            ' This default report is the one previewed when the template setting is not "0".
            Dim oReport As New Zenrerix.Reports.GhabzCharge
            ' oDs is the single dataset that every section writes to, and its tables are linked by
            ' GhabzNO. In preview mode it collects all bills. In PDF mode it is replaced after
            ' each export, so it then holds one bill at a time.
            Dim oDs As New Zenrerix.Reports.GhabzChargeDataSet
            ' تعیین عنوان قبض
            Dim ghabzCaption As String = Method.SettingValue("1093", "")
            ' commentText is read once, so every bill in a run gets the same memo text.
            Dim commentText As String = Nothing
            ' A memo row is still added for every bill. commentText stays Nothing when the toggle
            ' is off.
            If tsPrintComment.IsOn Then
                ' تعیین یادداشت ته قبض
                commentText = Method.SettingValue("1099", "")
            End If
            ' تعیین عنوان ماه و سال
            Dim ghabzTitle As String = String.Format("{0}{1} {2}", "", cmbMonth.Text, txtYear.Text)
            ' A custom title replaces the month-and-year title on every bill.
            If chkUseCustomTitle.Checked Then
                ghabzTitle = txtCustomTitle.Text
            End If
            ' تعیین تاریخ صدور قبض
            Dim ghabzCreatedDate As String = PersianTools.GetPersianDateTime(Date.Now)
            ' تعیین لوگو
            Dim brinenoLogoFile As Byte()
            ' A missing or unreadable logo file does not stop the run. The logo field is then
            ' filled with no image.
            Try
                ' The logo file is read once per run, and the same byte array is then placed in
                ' every bill's GhabzDT row in both modes.
                brinenoLogoFile = File.ReadAllBytes(A.k.ProgramFolder & "\Reports\BrinenoLogo.jpg")
            Catch ex As Exception
            End Try
            ' تعیین گروه های هزینه برای استفاده در فرمول محاسبه شارژ
            '    groupFormulas = group formula
            If GroupSelector1.EditValue < 1 Then
                Dim groups As List(Of Zenrerix.Core.Access.Group) = Zenrerix.Core.Access.Groups.GetGroups(Method.Connection.ConnectionString, 0)
                ' ReDim replaces any earlier contents, so the array holds only this run's
                ' formulas, one row per group returned by GetGroups.
                ReDim groupFormulas(groups.Count - 1, 1)
                For i As Integer = 0 To groups.Count - 1
                    groupFormulas(i, 0) = groups(i).Id
                    ' Each group's formula is fetched and turned into display text once here. The
                    ' bill loops then only look it up by group id and never query the database for
                    ' formulas.
                    groupFormulas(i, 1) = Zenrerix.Core.Access.MonthlyChargeFormula.GetFormulaAsText(Zenrerix.Core.Access.MonthlyChargeFormula.GetFormula(groups(i).Id, Method.Connection.ConnectionString))
                Next
            Else
                ' With one group selected, the array has a single row. Units or persons of other
                ' groups find no match in the later lookup, and their GroupFormula stays unset.
                ReDim groupFormulas(0, 1)
                groupFormulas(0, 0) = GroupSelector1.EditValue
                groupFormulas(0, 1) = Zenrerix.Core.Access.MonthlyChargeFormula.GetFormulaAsText(Zenrerix.Core.Access.MonthlyChargeFormula.GetFormula(GroupSelector1.EditValue, Method.Connection.ConnectionString))
            End If
            ' showOwnerDueForTenant is True only when the layout item lciShowOwnerDuesForTenant is
            ' enabled and tsShowOwnerDuesForTenant is on. A disabled item forces False, whatever
            ' the toggle shows.
            Dim showOwnerDueForTenant As Boolean = False
            If lciShowOwnerDuesForTenant.Enabled = True Then
                If tsShowOwnerDuesForTenant.IsOn = True Then
                    showOwnerDueForTenant = True
                End If
            End If
            ' showTenantDueForOwner follows the same rule, but here the toggle's own Enabled state
            ' is the gate.
            Dim showTenantDueForOwner As Boolean = False
            If tsShowTenantDuesForOwner.Enabled = True Then
                If tsShowTenantDuesForOwner.IsOn = True Then
                    showTenantDueForOwner = True
                End If
            End If
            ' printWarning is declared once. Unit mode resets it for each unit. Person mode does
            ' not use it and instead decides the warning from TotalVRTier directly.
            Dim printWarning As Boolean = False
            ' تعداد گروه ها برای تعیین این که آیا باید نام گروه هزینه در چاپ بیاید یا خیر
            Dim countOfGroups As Integer = Zenrerix.Core.Access.Groups.GetGroups(Method.Connection.ConnectionString, 0).Count
            ' isIncluded is shared by all due rows in unit mode and is reset before each one, so
            ' one due's result never affects the next.
            Dim isIncluded As Boolean = False
            ' Index 0 bills units from GridView2. Any other index bills persons from GridView1.
            If cmbDueFor.SelectedIndex = 0 Then
                ' گروهی
                rowIndexes = GridView2.GetSelectedRows
                ' Each selected row becomes one bill. With no selection the loop does not run, and
                ' preview mode shows a report bound to an empty dataset.
                For i As Integer = 0 To rowIndexes.Length - 1
                    ' Reset for each unit so that one unit's warning does not carry over to the
                    ' next.
                    printWarning = False
                    ' آماده کردن شماره قبض
                    Dim ghbzNo As String = GridView2.GetRowCellValue(rowIndexes(i), "CostCalcTitle") & GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                    ' The caption shows the unit number being gathered, so a slow step can be
                    ' traced to a unit.
                    waitDialog.Caption = "دریافت اطلاعات برای " & GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                    ' حلقه اصلی
                    oRow = oDs.Tables("GhabzDT").NewRow
                    ' GhabzDT gets exactly one row per bill. Its header values are the same for
                    ' every bill in the run, except GhabzNO.
                    oRow("GhabzNO") = ghbzNo
                    oRow("GhabzTitle") = ghabzTitle
                    oRow("GhabzCaption") = ghabzCaption
                    oRow("GhabzCreatedDate") = ghabzCreatedDate
                    oRow("BrinenoLogo") = brinenoLogoFile
                    ' UnitArea holds the period caption ghabzNo, which is the same text on every
                    ' bill, not an area figure.
                    oRow("UnitArea") = " " & ghabzNo
                    oDs.Tables("GhabzDT").Rows.Add(oRow)
                    ' اضافه کردن یادداشت
                    oRow = oDs.Tables("GhabzMemoDT").NewRow
                    oRow("GhabzNO") = ghbzNo
                    oRow("MemoText") = commentText
                    oDs.Tables("GhabzMemoDT").Rows.Add(oRow)
                    ' The PersonFullName table holds the unit's contact, size and location fields,
                    ' copied straight from the grid row with no null handling.
                    oRow = oDs.Tables("PersonFullName").NewRow
                    oRow("GhabzNO") = ghbzNo
                    If countOfGroups = 1 Then
                        ' With a single group, the unit label is the plain UnitNumber. Otherwise
                        ' the CostCalcTitle display text comes first, matching the labels used on
                        ' expense and asset rows and in PDF file names.
                        oRow("UnitNumber") = GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                    Else
                        oRow("UnitNumber") = String.Format("{0} {1}", GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle"), GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber"))
                    End If
                    oRow("TelephoneNumber") = GridView2.GetRowCellValue(rowIndexes(i), "TelephoneNumber")
                    oRow("Mobile") = GridView2.GetRowCellValue(rowIndexes(i), "Mobile")
                    oRow("Address") = GridView2.GetRowCellValue(rowIndexes(i), "Address")
                    oRow("PostalCode") = GridView2.GetRowCellValue(rowIndexes(i), "PostalCode")
                    oRow("Room") = GridView2.GetRowCellValue(rowIndexes(i), "Room")
                    oRow("Parking") = GridView2.GetRowCellValue(rowIndexes(i), "Parking")
                    oRow("AreaSize") = GridView2.GetRowCellValue(rowIndexes(i), "AreaSize")
                    oRow("FinanceName") = GridView2.GetRowCellValue(rowIndexes(i), "FinanceName")
                    oRow("MasterOrTenantName") = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantName")
                    oRow("BuildingName") = GridView2.GetRowCellValue(rowIndexes(i), "BuildingName")
                    oRow("Responserty") = GridView2.GetRowCellValue(rowIndexes(i), "Responserty")
                    oRow("AreaName") = GridView2.GetRowCellValue(rowIndexes(i), "AreaName")
                    oRow("ReferencePersonFullName") = GridView2.GetRowCellValue(rowIndexes(i), "ReferenceFullName")
                    oRow("ReferenceMobile") = GridView2.GetRowCellValue(rowIndexes(i), "ReferenceMobile")
                    oDs.Tables("PersonFullName").Rows.Add(oRow)
                    ' اطلاعات مربوط به مالک
                    If tsPrintOwnerInfo.IsOn Or GridView2.GetRowCellValue(rowIndexes(i), "OwnerTotalVRTier") > 0 Or IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "TenantFullName")) Then
                        oRow = oDs.Tables("GhabzOwnerDT").NewRow
                        oRow("GhabzNO") = ghbzNo
                        oRow("FullName") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerFullName")
                        oRow("مجموع بدهی های جاری گذشته مالک") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerMobile")
                        oRow("Room") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerRoom")
                        ' "#,###,##0" rounds to a whole number with group separators: 1234.6 gives
                        ' "1,235" and 0 gives "0".
                        oRow("Area") = Convert.ToDouble(GridView2.GetRowCellValue(rowIndexes(i), "OwnerArea")).ToString("#,###,##0")
                        ' The unit area part is appended only when OwnerUnitArea is above zero.
                        ' With an owner area of 120 and a unit area of 35, Area becomes "120", the
                        ' fixed prefix text, then "35".
                        If GridView2.GetRowCellValue(rowIndexes(i), "OwnerUnitArea") > 0 Then
                            oRow("Area") &= " (واحدی: " & Convert.ToDouble(GridView2.GetRowCellValue(rowIndexes(i), "OwnerUnitArea")).ToString("#,###,##0")
                        End If
                        ' TotalVRTier is copied unformatted, unlike Area.
                        oRow("TotalVRTier") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerTotalVRTier")
                        ' The warning fires when the owner's TotalVRTier is above the
                        ' CalcEditEkhtar value.
                        If GridView2.GetRowCellValue(rowIndexes(i), "OwnerTotalVRTier") > CalcEditEkhtar.EditValue Then
                            printWarning = True
                        End If
                        oDs.Tables("GhabzOwnerDT").Rows.Add(oRow)
                    End If
                    ' اطلاعات مربوط به ساکن
                    If Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "TenantFullName")) Then
                        oRow = oDs.Tables("GhabzTenantDT").NewRow
                        oRow("GhabzNO") = ghbzNo
                        oRow("FullName") = GridView2.GetRowCellValue(rowIndexes(i), "TenantFullName")
                        oRow("مجموع بدهی های جاری گذشته مالک") = GridView2.GetRowCellValue(rowIndexes(i), "TenantMobile")
                        oRow("Room") = GridView2.GetRowCellValue(rowIndexes(i), "TenantRoom")
                        ' The tenant area uses the same rounding and separators as the owner area.
                        ' The unit area part is added only when TenantUnitArea is above zero.
                        oRow("Area") = Convert.ToDouble(GridView2.GetRowCellValue(rowIndexes(i), "TenantArea")).ToString("#,###,##0")
                        If GridView2.GetRowCellValue(rowIndexes(i), "TenantUnitArea") > 0 Then
                            oRow("Area") &= " (واحدی: " & Convert.ToDouble(GridView2.GetRowCellValue(rowIndexes(i), "TenantUnitArea")).ToString("#,###,##0")
                        End If
                        oRow("TotalVRTier") = GridView2.GetRowCellValue(rowIndexes(i), "TenantTotalVRTier")
                        ' The tenant triggers the warning either alone or together with the owner.
                        ' With a threshold of 100, a tenant at 60 and an owner at 50 sum to 110,
                        ' which warns.
                        If GridView2.GetRowCellValue(rowIndexes(i), "TenantTotalVRTier") > CalcEditEkhtar.EditValue Then
                            printWarning = True
                        ElseIf GridView2.GetRowCellValue(rowIndexes(i), "TenantTotalVRTier") + GridView2.GetRowCellValue(rowIndexes(i), "OwnerTotalVRTier") > CalcEditEkhtar.EditValue Then
                            printWarning = True
                        End If
                        oDs.Tables("GhabzTenantDT").Rows.Add(oRow)
                    End If
                    ' اضافه کردن اخطار
                    If tsPrintEkhtar.IsOn = True And printWarning = True Then
                        oRow = oDs.Tables("GhabzEkhtarDT").NewRow
                        oRow("GhabzNO") = ghbzNo
                        oRow("MemoText") = MemoExEditEkhtar.Text
                        oDs.Tables("GhabzEkhtarDT").Rows.Add(oRow)
                    End If
                    ' اضافه کردن اطلاعات مربوط به بدهی ها
                    If tsPrintDuesList.IsOn Then
                        ' These counters number the rows of each dues table and start again for
                        ' each bill. Their names do not match the tables they number.
                        ' ownerJariIncome numbers GhabzDuesJariDT and tenantJariIncome numbers
                        ' GhabzDueDT. tenantOtherIncome is shared by GhabzCalcDT, GhabzOwnerDuesDT
                        ' and GhabzTenantDuesDT. The summary rows after the loop continue the same
                        ' counters, so they are numbered after the itemized rows.
                        Dim ownerJariIncome As Integer = 0
                        Dim tenantJariIncome As Integer = 0
                        Dim tenantOtherIncome As Integer = 0
                        ' These six totals gather old dues when summaries are requested. The two
                        ' OldDueAddition totals take jari and other-kind sums. The four
                        ' UnitIncrease totals take the per-person sums used when
                        ' chkSeparatePersonsDues is checked. All start at zero for each bill.
                        Dim ownerJariOldDueAddition As Double = 0
                        Dim ownerOtherOldDueAddition As Double = 0
                        Dim ownerJariUnitIncrease As Double = 0
                        Dim ownerOtherUnitIncrease As Double = 0
                        Dim tenantJariUnitIncrease As Double = 0
                        Dim tenantOtherUnitIncrease As Double = 0
                        ' ghabzDateNumber is "yyyy/MM" for the selected month, for example
                        ' "yyyy/05". When ChargeCreatedDate holds text in the same form, a due
                        ' dated "yyyy/04/20" compares lower and counts as old. "yyyy/05/03"
                        ' compares higher because it extends the same prefix, so the selected
                        ' month's dues stay current.
                        Dim ghabzDateNumber As String = String.Format("{0}/{1}", txtYear.Text, (cmbMonth.SelectedIndex + 1).ToString("00"))
                        ' The filter stays on the shared oDtDuesPivot view, so it is set again for
                        ' every unit. ToTable copies only the matching rows, and the copy does not
                        ' change when the filter changes later.
                        oDtDuesPivot.DefaultView.RowFilter = "[UnitId]=" & GridView2.GetRowCellValue(rowIndexes(i), "UnitId")
                        oDtSumOfPrevDues = oDtDuesPivot.DefaultView.ToTable
                        ' Each of the unit's due rows is routed by three choices: printed
                        ' separately or together, jari or other kind, and old and summarized or
                        ' itemized. Whose due it is then picks the suffix or the table.
                        For Each oRow1 As DataRow In oDtSumOfPrevDues.Rows
                            ' isIncluded ends up True only when the due belongs to someone who is
                            ' neither the owner nor the unit's current master or tenant. Such dues
                            ' are printed or summed only when chkShowFormerlyPersonsDues is
                            ' checked.
                            isIncluded = False
                            ' With chkPrintDuesSeparately checked, jari dues go to GhabzDuesJariDT
                            ' and every other kind to GhabzDueDT. Otherwise both kinds share
                            ' GhabzCalcDT or the per-person tables.
                            If chkPrintDuesSeparately.Checked Then
                                ' BaseDuesType.Jari splits jari dues from all other kinds. A
                                ' non-jari due reaches the ElseIf below only when
                                ' chkPrintOtherCharges is checked; otherwise it is dropped
                                ' silently.
                                If oRow1("BaseDuesType") = BaseDuesType.Jari Then
                                    ' بررسی می کنیم که کاربر خواسته است بدهی های جاری چاپ شود یا خیر؟
                                    If chkPrintJariDues.Checked Then
                                        ' The row is created before the inclusion and summary
                                        ' checks. It is added to the table only on the itemized
                                        ' path. When the due is summed or excluded, the new row is
                                        ' simply discarded.
                                        oRow = oDs.Tables("GhabzDuesJariDT").NewRow
                                        oRow("GhabzNO") = ghbzNo
                                        oRow("Caption") = oRow1("DueTitle")
                                        ' Each caption gets a role suffix. The owner gets the
                                        ' owner suffix and the current MasterOrTenantPersonId gets
                                        ' the master suffix. Anyone else gets the tenant suffix,
                                        ' and so does every non-owner when the unit has no master
                                        ' or tenant.
                                        If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerId") Then
                                            oRow("Caption") &= " برای مالک "
                                        Else
                                            If Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")) Then
                                                If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId") Then
                                                    oRow("Caption") &= " برای معین "
                                                Else
                                                    oRow("Caption") &= " برای مستاجر "
                                                    isIncluded = True
                                                End If
                                            Else
                                                oRow("Caption") &= " برای مستاجر "
                                                isIncluded = True
                                            End If
                                        End If
                                        ' آخرین مهلت پرداخت
                                        If chkPrintDuesDeadlineDate.Checked Then
                                            ' The deadline text is appended only when the option
                                            ' is checked, the value is not null and its text is
                                            ' not empty. All three must hold.
                                            If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                    oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                End If
                                            End If
                                        End If
                                        ' آیا خواسته است بدهی اشخاص قبلی هم باشد
                                        If Not isIncluded Or chkShowFormerlyPersonsDues.Checked Then
                                            ' اگر بدهی های گذشته باید خلاصه شود یک مقدار جمع می زنیم
                                            If chkPrintOldDuesAsSummary.Checked And oRow1("ChargeCreatedDate") < ghabzDateNumber Then
                                                ' The amount joins the jari total whoever owns the
                                                ' due, including former persons when
                                                ' chkShowFormerlyPersonsDues lets them through.
                                                ownerJariOldDueAddition += oRow1("Amount")
                                            Else
                                                ' Itemized jari rows are numbered by ownerJariIncome
                                                ' in the order the filtered rows are read, starting
                                                ' at 1 for each bill.
                                                oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                oRow("AmountNumber") = oRow1("Amount")
                                                ownerJariIncome += 1
                                                oRow("DueNumber") = ownerJariIncome
                                                oDs.Tables("GhabzDuesJariDT").Rows.Add(oRow)
                                            End If
                                        End If
                                    End If
                                ElseIf chkPrintOtherCharges.Checked Then
                                    oRow = oDs.Tables("GhabzDueDT").NewRow
                                    oRow("GhabzNO") = ghbzNo
                                    oRow("Caption") = oRow1("DueTitle")
                                    If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerId") Then
                                        oRow("Caption") &= " برای مالک "
                                    ElseIf Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")) Then
                                        If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId") Then
                                            oRow("Caption") &= " برای معین "
                                        Else
                                            oRow("Caption") &= " برای مستاجر "
                                            isIncluded = True
                                        End If
                                    Else
                                        oRow("Caption") &= " برای مستاجر "
                                        isIncluded = True
                                    End If
                                    If chkPrintDuesDeadlineDate.Checked Then
                                        If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                            If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                            End If
                                        End If
                                    End If
                                    ' آیا خواسته است بدهی اشخاص قبلی هم باشد
                                    If Not isIncluded Or chkShowFormerlyPersonsDues.Checked Then
                                        ' Old other-kind dues are summed only when both the
                                        ' summary option and the inclusion check pass, the same
                                        ' rule as for jari dues above.
                                        If chkPrintOldDuesAsSummary.Checked And oRow1("ChargeCreatedDate") < ghabzDateNumber Then
                                            ownerOtherOldDueAddition += oRow1("Amount")
                                        Else
                                            oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                            oRow("AmountNumber") = oRow1("Amount")
                                            tenantJariIncome += 1
                                            oRow("DueNumber") = tenantJariIncome
                                            oDs.Tables("GhabzDueDT").Rows.Add(oRow)
                                        End If
                                    End If
                                End If
                            Else
                                ' اگر باید همه بدهی ها یکجا جمع شوند
                                If (oRow1("BaseDuesType") = BaseDuesType.Jari And chkPrintJariDues.Checked) Or (oRow1("BaseDuesType") <> BaseDuesType.Jari And chkPrintOtherCharges.Checked) Then
                                    If chkPrintOldDuesAsSummary.Checked And oRow1("ChargeCreatedDate") < ghabzDateNumber Then
                                        ' With chkSeparatePersonsDues checked, old dues are summed
                                        ' by person and kind into four totals, which later go to
                                        ' GhabzOwnerDuesDT and GhabzTenantDuesDT. Dues of other
                                        ' persons go to the owner totals only when
                                        ' chkShowFormerlyPersonsDues is checked. Without
                                        ' separation, all old dues go to the two owner totals.
                                        If chkSeparatePersonsDues.Checked Then
                                            If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerId") Then
                                                If oRow1("BaseDuesType") = BaseDuesType.Jari Then
                                                    ownerJariUnitIncrease += oRow1("Amount")
                                                Else
                                                    ownerOtherUnitIncrease += oRow1("Amount")
                                                End If
                                            ElseIf Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")) AndAlso oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId") Then
                                                If oRow1("BaseDuesType") = BaseDuesType.Jari Then
                                                    tenantJariUnitIncrease += oRow1("Amount")
                                                Else
                                                    tenantOtherUnitIncrease += oRow1("Amount")
                                                End If
                                            ElseIf chkShowFormerlyPersonsDues.Checked Then
                                                If oRow1("BaseDuesType") = BaseDuesType.Jari Then
                                                    ownerJariOldDueAddition += oRow1("Amount")
                                                Else
                                                    ownerOtherOldDueAddition += oRow1("Amount")
                                                End If
                                            End If
                                        Else
                                            ' Without separation the person is not checked here at
                                            ' all. Old dues of former persons are summed into the
                                            ' owner totals even when chkShowFormerlyPersonsDues is
                                            ' unchecked.
                                            If oRow1("BaseDuesType") = BaseDuesType.Jari Then
                                                ownerJariOldDueAddition += oRow1("Amount")
                                            Else
                                                ownerOtherOldDueAddition += oRow1("Amount")
                                            End If
                                        End If
                                    Else
                                        ' Itemized dues go to the owner or tenant table when
                                        ' persons are kept separate. Otherwise they go to
                                        ' GhabzCalcDT with the role shown in the caption.
                                        If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "OwnerId") Then
                                            ' GhabzOwnerDuesDT rows get no role suffix, because
                                            ' the table itself holds only the owner's dues.
                                            If chkSeparatePersonsDues.Checked Then
                                                oRow = oDs.Tables("GhabzOwnerDuesDT").NewRow
                                                oRow("GhabzNO") = ghbzNo
                                                oRow("Caption") = oRow1("DueTitle")
                                                If chkPrintDuesDeadlineDate.Checked Then
                                                    If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                        If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                            oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                        End If
                                                    End If
                                                End If
                                                oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                oRow("AmountNumber") = oRow1("Amount")
                                                ' tenantOtherIncome numbers rows in three tables as
                                                ' one sequence. If the owner has two itemized dues
                                                ' and the master one, the owner rows get 1 and 2 and
                                                ' the master row gets 3, in read order, even though
                                                ' they sit in different tables.
                                                tenantOtherIncome += 1
                                                oRow("DueNumber") = tenantOtherIncome
                                                oDs.Tables("GhabzOwnerDuesDT").Rows.Add(oRow)
                                            Else
                                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                                oRow("GhabzNO") = ghbzNo
                                                oRow("Caption") = oRow1("DueTitle")
                                                oRow("Caption") &= " برای مالک "
                                                If chkPrintDuesDeadlineDate.Checked Then
                                                    If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                        If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                            oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                        End If
                                                    End If
                                                End If
                                                oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                oRow("AmountNumber") = oRow1("Amount")
                                                tenantOtherIncome += 1
                                                oRow("DueNumber") = tenantOtherIncome
                                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                                            End If
                                        ElseIf Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")) Then
                                            If oRow1("PersonId") = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId") Then
                                                If chkSeparatePersonsDues.Checked Then
                                                    oRow = oDs.Tables("GhabzTenantDuesDT").NewRow
                                                    oRow("GhabzNO") = ghbzNo
                                                    oRow("Caption") = oRow1("DueTitle")
                                                    If chkPrintDuesDeadlineDate.Checked Then
                                                        If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                            If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                                oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                            End If
                                                        End If
                                                    End If
                                                    oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                    oRow("AmountNumber") = oRow1("Amount")
                                                    tenantOtherIncome += 1
                                                    oRow("DueNumber") = tenantOtherIncome
                                                    oDs.Tables("GhabzTenantDuesDT").Rows.Add(oRow)
                                                Else
                                                    oRow = oDs.Tables("GhabzCalcDT").NewRow
                                                    oRow("GhabzNO") = ghbzNo
                                                    oRow("Caption") = oRow1("DueTitle")
                                                    ' Without separation, the master's due is labeled by
                                                    ' the master suffix inside the shared GhabzCalcDT.
                                                    oRow("Caption") &= " برای معین "
                                                    If chkPrintDuesDeadlineDate.Checked Then
                                                        If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                            If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                                oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                            End If
                                                        End If
                                                    End If
                                                    oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                    oRow("AmountNumber") = oRow1("Amount")
                                                    tenantOtherIncome += 1
                                                    oRow("DueNumber") = tenantOtherIncome
                                                    oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                                                End If
                                            ElseIf chkShowFormerlyPersonsDues.Checked Then
                                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                                oRow("GhabzNO") = ghbzNo
                                                oRow("Caption") = oRow1("DueTitle")
                                                oRow("Caption") &= " برای مستاجر "
                                                If chkPrintDuesDeadlineDate.Checked Then
                                                    If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                        If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                            oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                        End If
                                                    End If
                                                End If
                                                oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                                oRow("AmountNumber") = oRow1("Amount")
                                                tenantOtherIncome += 1
                                                oRow("DueNumber") = tenantOtherIncome
                                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                                            End If
                                        ElseIf chkShowFormerlyPersonsDues.Checked Then
                                            oRow = oDs.Tables("GhabzCalcDT").NewRow
                                            oRow("GhabzNO") = ghbzNo
                                            oRow("Caption") = oRow1("DueTitle")
                                            oRow("Caption") &= " برای مستاجر "
                                            If chkPrintDuesDeadlineDate.Checked Then
                                                If Not IsDBNull(oRow1("DeadlineForPayment")) Then
                                                    If oRow1("DeadlineForPayment").ToString.Length > 0 Then
                                                        oRow("Caption") &= " تا مهلت " & oRow1("DeadlineForPayment") & " تومان "
                                                    End If
                                                End If
                                            End If
                                            oRow("ChargeCreatedDate") = oRow1("ChargeCreatedDate")
                                            oRow("AmountNumber") = oRow1("Amount")
                                            tenantOtherIncome += 1
                                            oRow("DueNumber") = tenantOtherIncome
                                            oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' چون بدهی ها خلاصه شده است باید داده های خلاصه را وارد کنیم
                        ' بدهی های جاری
                        If ownerJariOldDueAddition > 0 Then
                            ' The summary follows the same table choice as the itemized rows:
                            ' GhabzDuesJariDT when dues are printed separately, and GhabzCalcDT
                            ' with tenantOtherIncome otherwise.
                            If chkPrintDuesSeparately.Checked Then
                                oRow = oDs.Tables("GhabzDuesJariDT").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                                ' The summary row has no single creation date, so
                                ' ChargeCreatedDate is set to empty text.
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerJariOldDueAddition
                                ownerJariIncome += 1
                                oRow("DueNumber") = ownerJariIncome
                                oDs.Tables("GhabzDuesJariDT").Rows.Add(oRow)
                            Else
                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerJariOldDueAddition
                                tenantOtherIncome += 1
                                oRow("DueNumber") = tenantOtherIncome
                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                            End If
                        End If
                        ' بدهی های دیگر
                        If ownerOtherOldDueAddition > 0 Then
                            If chkPrintDuesSeparately.Checked Then
                                oRow = oDs.Tables("GhabzDueDT").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOtherOldDueAddition
                                tenantJariIncome += 1
                                oRow("DueNumber") = tenantJariIncome
                                oDs.Tables("GhabzDueDT").Rows.Add(oRow)
                            Else
                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOtherOldDueAddition
                                tenantOtherIncome += 1
                                oRow("DueNumber") = tenantOtherIncome
                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                            End If
                        End If
                        ' مانده جاری مالک
                        If ownerJariUnitIncrease > 0 Then
                            oRow = oDs.Tables("GhabzOwnerDuesDT").NewRow
                            oRow("GhabzNO") = ghbzNo
                            oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                            oRow("ChargeCreatedDate") = ""
                            oRow("AmountNumber") = ownerJariUnitIncrease
                            tenantOtherIncome += 1
                            oRow("DueNumber") = tenantOtherIncome
                            oDs.Tables("GhabzOwnerDuesDT").Rows.Add(oRow)
                        End If
                        ' مانده دیگر مالک
                        If ownerOtherUnitIncrease > 0 Then
                            ' The owner's other-kind total follows the jari total in
                            ' GhabzOwnerDuesDT and takes the next tenantOtherIncome number.
                            oRow = oDs.Tables("GhabzOwnerDuesDT").NewRow
                            oRow("GhabzNO") = ghbzNo
                            oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                            oRow("ChargeCreatedDate") = ""
                            oRow("AmountNumber") = ownerOtherUnitIncrease
                            tenantOtherIncome += 1
                            oRow("DueNumber") = tenantOtherIncome
                            oDs.Tables("GhabzOwnerDuesDT").Rows.Add(oRow)
                        End If
                        ' مانده جاری مستاجر
                        If tenantJariUnitIncrease > 0 Then
                            oRow = oDs.Tables("GhabzTenantDuesDT").NewRow
                            oRow("GhabzNO") = ghbzNo
                            oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                            oRow("ChargeCreatedDate") = ""
                            oRow("AmountNumber") = tenantJariUnitIncrease
                            tenantOtherIncome += 1
                            oRow("DueNumber") = tenantOtherIncome
                            oDs.Tables("GhabzTenantDuesDT").Rows.Add(oRow)
                        End If
                        ' مانده دیگر مستاجر
                        If tenantOtherUnitIncrease > 0 Then
                            oRow = oDs.Tables("GhabzTenantDuesDT").NewRow
                            oRow("GhabzNO") = ghbzNo
                            oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                            oRow("ChargeCreatedDate") = ""
                            oRow("AmountNumber") = tenantOtherUnitIncrease
                            tenantOtherIncome += 1
                            oRow("DueNumber") = tenantOtherIncome
                            oDs.Tables("GhabzTenantDuesDT").Rows.Add(oRow)
                        End If
                    End If
                    ' اگر فرمول محاسبه باید نمایش داده شود
                    If tsPrintChargeCalcKind.IsOn Then
                        ' Unit mode adds exactly one formula row per bill, matched on the unit's
                        ' GroupId.
                        oRow = oDs.Tables("GhabzChargeFormulaDT").NewRow
                        oRow("GhabzNO") = ghbzNo
                        ' groupFormulas has two columns, so its Length is twice its row count. With
                        ' 3 groups, Length is 6 and the loop runs from 0 to 2. If several rows match, the
                        ' last one wins. If none matches, GroupFormula stays unset.
                        For formulaIndex As Integer = 0 To groupFormulas.Length / 2 - 1
                            If groupFormulas(formulaIndex, 0) = GridView2.GetRowCellValue(rowIndexes(i), "GroupId") Then
                                oRow("GroupFormula") = groupFormulas(formulaIndex, 1)
                            End If
                        Next
                        ' The formula row is labeled with the CostCalcTitle display text of the
                        ' grid row.
                        oRow("CostCalcTitle") = GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle")
                        oDs.Tables("GhabzChargeFormulaDT").Rows.Add(oRow)
                    End If
                    ' چاپ هزینه های موجود
                    If tsPrintExpenseList.IsOn Then
                        ' In this branch, expense rows are chosen by template title only, while
                        ' the fallback branch below filters by UnitId. A comma-separated
                        ' CostDivisionTitle such as "A,B" becomes the filter "TemplateTitle = 'A'
                        ' or TemplateTitle = 'B'".
                        If GridView2.GetRowCellValue(rowIndexes(i), "CostDivisionTitle") <> "" Then
                            ' Divided portions take priority. oDtAllExpenses is used only when no
                            ' portions were loaded, which is also the only case in which it was
                            ' filled.
                            If oDtExpensePortions.Rows.Count > 0 Then
                                ' The filter text is rebuilt from empty for each unit, so the
                                ' previous unit's titles never leak into it.
                                Dim selectedCostDivisionTitle As String = ""
                                Dim selectedCostDivisionTitleList() As String = GridView2.GetRowCellValue(rowIndexes(i), "CostDivisionTitle").ToString.Split(","c)
                                For Each s As String In selectedCostDivisionTitleList
                                    If selectedCostDivisionTitle.Length > 0 Then
                                        selectedCostDivisionTitle += " or "
                                    End If
                                    selectedCostDivisionTitle &= "TemplateTitle = '" & s & "'"
                                Next
                                ' The filter is set on the shared DefaultView and copied with
                                ' ToTable. oDtExpenses is a snapshot, and the next bill refilters
                                ' the same view.
                                oDtExpensePortions.DefaultView.RowFilter = selectedCostDivisionTitle
                                oDtExpenses = oDtExpensePortions.DefaultView.ToTable

                                ' radif numbers this bill's expense rows from 1.
                                Dim radif As Integer = 0
                                For Each oRowExpense As DataRow In oDtExpenses.Rows
                                    ' A row is created for every expense, but only rows that pass
                                    ' the zero-amount test below are added. Skipped rows use no
                                    ' number.
                                    oRow = oDs.Tables("GhabzExpense").NewRow
                                    oRow("GhabzNO") = ghbzNo
                                    If countOfGroups = 1 Then
                                        oRow("PersonFullName") = GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                                    Else
                                        oRow("PersonFullName") = String.Format("{0} {1}", GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle"), GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber"))
                                    End If

                                    Dim costFullName As String = ""
                                    If chkPrintCostFullName.Checked Then
                                        ' The cost name depends on the grouping. Without
                                        ' chkSameCostsAsOne, it is FirstCostCalcTitle,
                                        ' SecondaryCostCalcTitle and ExpenseTitle joined by
                                        ' spaces, and the two titles appear only when
                                        ' chkPrintCostFullName is checked. With grouping, index 0
                                        ' gives the expense class word only and index 1 the first
                                        ' title. Index 2 gives the first title plus the secondary
                                        ' title or "عام", and index 3 gives both titles plus
                                        ' ExpenseTitle. The first-title prefix needs an index
                                        ' above 1 and the secondary one an index above 2, so each
                                        ' part appears once.
                                        If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 1) Then
                                            ' Without grouping, a first title "X", a secondary
                                            ' title "Y" and ExpenseTitle "Z" give "X Y Z", each
                                            ' prefix ending in a space.
                                            If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                    costFullName = oRowExpense("FirstCostCalcTitle") & " "
                                                End If
                                            End If
                                        End If
                                        If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 2) Then
                                            If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                    costFullName = costFullName & (oRowExpense("SecondaryCostCalcTitle") & " ")
                                                End If
                                            End If
                                        End If
                                    End If
                                    ' With grouping off, the expense title is appended after any
                                    ' prefixes, so the name always ends with ExpenseTitle.
                                    If chkSameCostsAsOne.Checked Then
                                        Select Case cmbGroupExpensesBy.SelectedIndex
                                            Case 0
                                                ' A class value other than 1, 2 or 3 leaves the name
                                                ' empty, because no prefix is built at index 0.
                                                Select Case oRowExpense("FirstLevelExpenseClass")
                                                    Case 1
                                                        costFullName = "دارایی "
                                                    Case 2
                                                        costFullName = "مسئولیت "
                                                    Case 3
                                                        costFullName = "درآمد "
                                                End Select
                                            ' Index 1 replaces any prefix with the first title
                                            ' alone, or with empty text when that title is null or
                                            ' empty.
                                            Case 1
                                                If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                    If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = oRowExpense("FirstCostCalcTitle")
                                                    Else
                                                        costFullName = ""
                                                    End If
                                                Else
                                                    costFullName = ""
                                                End If
                                            ' Index 2 appends the secondary title to the
                                            ' first-title prefix. When the secondary title is null
                                            ' or empty, the fixed general word is appended
                                            ' instead.
                                            Case 2
                                                If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                    If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = costFullName & oRowExpense("SecondaryCostCalcTitle")
                                                    Else
                                                        costFullName &= "عام"
                                                    End If
                                                Else
                                                    costFullName &= "عام"
                                                End If
                                            ' Index 3 appends ExpenseTitle after both prefixes, so
                                            ' with full names on it reads first title, secondary
                                            ' title, expense title.
                                            Case 3
                                                costFullName = costFullName & oRowExpense("ExpenseTitle")
                                        End Select
                                    Else
                                        costFullName = costFullName & oRowExpense("ExpenseTitle")
                                    End If

                                    ' CostFullName is set here, and the optional period and
                                    ' comment suffixes are appended to it afterwards.
                                    oRow("CostFullName") = costFullName
                                    ' Period, comment and expense type are added only to ungrouped
                                    ' rows.
                                    If Not chkSameCostsAsOne.Checked Then
                                        If chkPrintExpensePeriod.Checked Then
                                            If Not IsDBNull(oRowExpense("FromPrintExpenseDate")) Then
                                                If oRowExpense("FromPrintExpenseDate").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " از: " & oRowExpense("FromPrintExpenseDate")
                                                End If
                                            End If
                                            If Not IsDBNull(oRowExpense("ToPrintExpenseDate")) Then
                                                If oRowExpense("ToPrintExpenseDate").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " تا: " & oRowExpense("ToPrintExpenseDate")
                                                End If
                                            End If
                                        End If
                                        If chkPrintCostComment.Checked Then
                                            If Not IsDBNull(oRowExpense("Comment")) Then
                                                If oRowExpense("Comment").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " توضیح: " & oRowExpense("Comment")
                                                End If
                                            End If
                                        End If
                                        ' ExpenseTypeTitle is filled only for ungrouped rows and
                                        ' stays unset on grouped ones.
                                        oRow("ExpenseTypeTitle") = oRowExpense("PersonExpenseTypeTitle")
                                    End If
                                    ' TotalUnitArea and AmountSum are copied straight from the
                                    ' portion row, whether or not the row is later kept.
                                    oRow("PersonUnitArea") = oRowExpense("TotalUnitArea")
                                    oRow("Amount") = oRowExpense("AmountSum")
                                    ' With chkDontPrintExpenseWhenIsZero checked, rows whose
                                    ' AmountSum is zero or negative are dropped. radif counts only
                                    ' the rows that are added, so the numbering has no gaps.
                                    If oRowExpense("AmountSum") > 0 Or Not chkDontPrintExpenseWhenIsZero.Checked Then
                                        radif += 1
                                        oRow("DueNumber") = radif
                                        oDs.Tables("GhabzExpense").Rows.Add(oRow)
                                    End If
                                Next
                            ElseIf oDtAllExpenses.Rows.Count > 0 Then
                                ' This fallback filters only by UnitId, because the date-range
                                ' query was run with empty unit and template lists and returns
                                ' rows for all units.
                                oDtAllExpenses.DefaultView.RowFilter = "[UnitId]=" & GridView2.GetRowCellValue(rowIndexes(i), "UnitId")
                                oDtExpenses = oDtAllExpenses.DefaultView.ToTable
                                Dim radif As Integer = 0
                                For Each oRowExpense As DataRow In oDtExpenses.Rows
                                    ' Here the zero-amount test runs before the row is created,
                                    ' which gives the same result as the portions branch: only
                                    ' kept rows are numbered.
                                    If Not chkDontPrintExpenseWhenIsZero.Checked Or oRowExpense("AmountSum") > 0 Then
                                        oRow = oDs.Tables("GhabzExpense").NewRow
                                        oRow("GhabzNO") = ghbzNo
                                        If countOfGroups = 1 Then
                                            oRow("PersonFullName") = GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                                        Else
                                            oRow("PersonFullName") = String.Format("{0} {1}", GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle"), GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber"))
                                        End If

                                        Dim costFullName As String = ""
                                        If chkPrintCostFullName.Checked Then
                                            If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 1) Then
                                                If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                    If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = oRowExpense("FirstCostCalcTitle") & " "
                                                    End If
                                                End If
                                            End If
                                            If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 2) Then
                                                If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                    If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = costFullName & (oRowExpense("SecondaryCostCalcTitle") & " ")
                                                    End If
                                                End If
                                            End If
                                        End If
                                        If chkSameCostsAsOne.Checked Then
                                            Select Case cmbGroupExpensesBy.SelectedIndex
                                                Case 0
                                                    Select Case oRowExpense("FirstLevelExpenseClass")
                                                        Case 1
                                                            costFullName = "دارایی "
                                                        Case 2
                                                            costFullName = "مسئولیت "
                                                        Case 3
                                                            costFullName = "درآمد "
                                                    End Select
                                                Case 1
                                                    If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                        If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                            ' At index 1 no prefix has been built, since the
                                                            ' first-title prefix needs an index above 1, so
                                                            ' appending here gives the first title alone.
                                                            costFullName = costFullName & oRowExpense("FirstCostCalcTitle")
                                                        Else
                                                            costFullName &= ""
                                                        End If
                                                    Else
                                                        costFullName &= ""
                                                    End If
                                                Case 2
                                                    If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                        If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                            costFullName = costFullName & oRowExpense("SecondaryCostCalcTitle")
                                                        Else
                                                            costFullName &= "عام"
                                                        End If
                                                    Else
                                                        costFullName &= "عام"
                                                    End If
                                                Case 3
                                                    costFullName = costFullName & oRowExpense("ExpenseTitle")
                                            End Select
                                        Else
                                            costFullName = costFullName & oRowExpense("ExpenseTitle")
                                        End If

                                        oRow("CostFullName") = costFullName
                                        If Not chkSameCostsAsOne.Checked Then
                                            If chkPrintExpensePeriod.Checked Then
                                                If Not IsDBNull(oRowExpense("FromPrintExpenseDate")) Then
                                                    If oRowExpense("FromPrintExpenseDate").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " از: " & oRowExpense("FromPrintExpenseDate")
                                                    End If
                                                End If
                                                If Not IsDBNull(oRowExpense("ToPrintExpenseDate")) Then
                                                    If oRowExpense("ToPrintExpenseDate").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " تا: " & oRowExpense("ToPrintExpenseDate")
                                                    End If
                                                End If
                                            End If
                                            If chkPrintCostComment.Checked Then
                                                If Not IsDBNull(oRowExpense("Comment")) Then
                                                    If oRowExpense("Comment").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " توضیح: " & oRowExpense("Comment")
                                                    End If
                                                End If
                                            End If
                                            oRow("ExpenseTypeTitle") = oRowExpense("PersonExpenseTypeTitle")
                                        End If

                                        oRow("PersonUnitArea") = oRowExpense("TotalUnitArea")
                                        oRow("Amount") = oRowExpense("AmountSum")

                                        radif += 1
                                        oRow("DueNumber") = radif
                                        oDs.Tables("GhabzExpense").Rows.Add(oRow)
                                    End If
                                Next
                            End If
                        End If
                    End If
                    ' چاپ اقلام واحدی
                    If tsPrintUnitAssets.IsOn Then
                        ' The shared oDtAssets view is refiltered for each unit. The asset query
                        ' covered the selected month only.
                        oDtAssets.DefaultView.RowFilter = "[UnitId]=" & GridView2.GetRowCellValue(rowIndexes(i), "UnitId")
                        oDtAllAssets = oDtAssets.DefaultView.ToTable
                        Dim radif As Integer = 0
                        For Each oRowAssets As DataRow In oDtAllAssets.Rows
                            oRow = oDs.Tables("GhabzUnitAsset").NewRow
                            oRow("GhabzNO") = ghbzNo
                            If countOfGroups = 1 Then
                                oRow("PersonFullName") = GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")
                            Else
                                oRow("PersonFullName") = String.Format("{0} {1}", GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle"), GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber"))
                            End If

                            ' Every UnitAssetTypeId must exist in oDtAssetTypes, because the first
                            ' match is taken without checking that one was found.
                            oRow("AssetTypeTitle") = oDtAssetTypes.Select("Id=" & oRowAssets("UnitAssetTypeId"), "")(0)("Title")
                            oRow("TemplateTitle") = oRowAssets("TemplateTitle")
                            oRow("Amount") = oRowAssets("Amount")
                            oRow("TotalVRTier") = oRowAssets("TotalVRTier")

                            ' radif numbers this unit's asset rows from 1 in the order of the
                            ' filtered copy.
                            radif += 1
                            oRow("DueNumber") = radif
                            oDs.Tables("GhabzUnitAsset").Rows.Add(oRow)
                        Next
                    End If
                    ' چاپ وصولی
                    If tsPrintIncomeList.IsOn Then
                        ' The month is zero-padded and a trailing "*" is added, so the fifth month
                        ' gives "yyyy/05*".
                        Dim dateNumber As String = cmbMonth.SelectedIndex + 1
                        If dateNumber.Length = 1 Then
                            dateNumber = "0" & dateNumber
                        End If
                        dateNumber = String.Format("{0}/{1}*", txtYear.Text, dateNumber)
                        ' Owner receipts for the month are looked up by OwnerId.
                        Dim dispensedIncomes As EntityCollection(Of RecMoneyEntity) = Zenrerix.Core.Access.Dues.GetDispensedIncomeForUnit(GridView2.GetRowCellValue(rowIndexes(i), "OwnerId"), dateNumber, Method.Connection.ConnectionString)
                        ' Each receipt becomes one DuesIncomes row, labeled with its due kind
                        ' title and the owner marker, with its RecDate and Amount. An empty
                        ' collection adds nothing.
                        For income As Integer = 0 To dispensedIncomes.Count - 1
                            ' The receipt comment must hold the prefix, then the due id, then "
                            ' ماه ". The text before " ماه " is converted to the id, so ": 57 ماه"
                            ' gives 57. A comment without " ماه ", or with an id that is not a
                            ' number, throws and stops the whole run. The due found must also have
                            ' a DuesKindId.
                            Dim rowHisDue As String = dispensedIncomes(income).Comment.Replace("شناسه تاریخچه شارژ: ", "")
                            Dim hisDueId As Integer = rowHisDue.Substring(0, rowHisDue.IndexOf(" ماه "))
                            ' Each receipt needs one due lookup and one due-kind lookup, both on
                            ' the same connection string.
                            Dim gregDueHis As DueEntity = Zenrerix.Core.Access.Dues.GetDueEntity(hisDueId, Method.Connection.ConnectionString)
                            oRow = oDs.Tables("DuesIncomes").NewRow
                            oRow("GhabzNO") = ghbzNo
                            oRow("DueId") = Zenrerix.Core.Access.DuesKinds.GetDuesKind(gregDueHis.DuesKindId.Value, Method.Connection.ConnectionString).Title & " (مالک)"
                            oRow("DueDate") = dispensedIncomes(income).RecDate
                            oRow("Amount") = dispensedIncomes(income).Amount
                            oDs.Tables("DuesIncomes").Rows.Add(oRow)
                        Next

                        ' Tenant receipts are looked up for MasterOrTenantPersonId, and only when
                        ' the row has a tenant name.
                        If Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "TenantFullName")) Then
                            ' MasterOrTenantPersonId is converted to Integer here, so it must have
                            ' a value whenever TenantFullName does.
                            Dim personId As Integer = GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")
                            dispensedIncomes = Zenrerix.Core.Access.Dues.GetDispensedIncomeForUnit(personId, dateNumber, Method.Connection.ConnectionString)
                            For income As Integer = 0 To dispensedIncomes.Count - 1
                                Dim rowHisDue As String = dispensedIncomes(income).Comment.Replace("شناسه تاریخچه شارژ: ", "")
                                Dim hisDueId As Integer = rowHisDue.Substring(0, rowHisDue.IndexOf(" ماه "))
                                Dim gregDueHis As DueEntity = Zenrerix.Core.Access.Dues.GetDueEntity(hisDueId, Method.Connection.ConnectionString)
                                oRow = oDs.Tables("DuesIncomes").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("DueId") = Zenrerix.Core.Access.DuesKinds.GetDuesKind(gregDueHis.DuesKindId.Value, Method.Connection.ConnectionString).Title & " (مستاجر)"
                                oRow("DueDate") = dispensedIncomes(income).RecDate
                                oRow("Amount") = dispensedIncomes(income).Amount
                                oDs.Tables("DuesIncomes").Rows.Add(oRow)
                            Next
                        End If
                    End If
                    ' اضافه کردن تخفیفات
                    If tsPrintDiscounts.IsOn Then
                        ' Owner discounts are matched on both unit and person. The dataset columns
                        ' are reused for other values. DiscountDateNumber gets the expense title
                        ' and month, and ChargeCreatedDate gets the amount. DueNumber gets
                        ' AmountSum, and GhabzMemoDT gets the comment with a role suffix.
                        oDtAllDiscounts.DefaultView.RowFilter = "[UnitId]=" & GridView2.GetRowCellValue(rowIndexes(i), "UnitId") & " And [PersonId]=" & GridView2.GetRowCellValue(rowIndexes(i), "OwnerId")
                        oDtDiscounts = oDtAllDiscounts.DefaultView.ToTable
                        ' In this loop radif is an index into oDtDiscounts rows, not a printed
                        ' number.
                        For radif As Integer = 0 To oDtDiscounts.Rows.Count - 1
                            oRow = oDs.Tables("GhabzDiscount").NewRow
                            oRow("GhabzNO") = ghbzNo
                            ' DiscountDateNumber receives ExpenseTitle, a fixed word and the
                            ' discount's own DiscountDateNumber, joined as text.
                            oRow("DiscountDateNumber") = oDtDiscounts.Rows(radif)("ExpenseTitle") & " ماه " & oDtDiscounts.Rows(radif)("DiscountDateNumber")
                            oRow("ChargeCreatedDate") = oDtDiscounts.Rows(radif)("Amount")
                            oRow("DueNumber") = oDtDiscounts.Rows(radif)("AmountSum")
                            oRow("GhabzMemoDT") = oDtDiscounts.Rows(radif)("Comment") & " (مالک)"
                            oDs.Tables("GhabzDiscount").Rows.Add(oRow)
                        Next
                        If Not IsDBNull(GridView2.GetRowCellValue(rowIndexes(i), "TenantFullName")) Then
                            ' Tenant discounts use the same column mapping as the owner's, with
                            ' the tenant suffix.
                            oDtAllDiscounts.DefaultView.RowFilter = "[UnitId]=" & GridView2.GetRowCellValue(rowIndexes(i), "UnitId") & " And [PersonId]=" & GridView2.GetRowCellValue(rowIndexes(i), "MasterOrTenantPersonId")
                            oDtDiscounts = oDtAllDiscounts.DefaultView.ToTable
                            For radif As Integer = 0 To oDtDiscounts.Rows.Count - 1
                                oRow = oDs.Tables("GhabzDiscount").NewRow
                                oRow("GhabzNO") = ghbzNo
                                oRow("DiscountDateNumber") = oDtDiscounts.Rows(radif)("ExpenseTitle") & " ماه " & oDtDiscounts.Rows(radif)("DiscountDateNumber")
                                oRow("ChargeCreatedDate") = oDtDiscounts.Rows(radif)("Amount")
                                oRow("DueNumber") = oDtDiscounts.Rows(radif)("AmountSum")
                                oRow("GhabzMemoDT") = oDtDiscounts.Rows.Item(radif)("Comment") & " (مستاجر)"
                                oDs.Tables("GhabzDiscount").Rows.Add(oRow)
                            Next
                        End If
                    End If
                    ' ذخیره قبض هر واحد در یک فایل جداگانه
                    If pdfFolder <> "" Then
                        ' The report-type setting is read again for every bill. "0" loads the
                        ' layout from the file named by the template setting, and any other value
                        ' builds the default report.
                        Dim useAlternateReportFormat As String = Method.SettingValueWithDefault("GhabzChargeTelveNo", "fastprintingtype")
                        If useAlternateReportFormat = "0" Then
                            ' FromFile loads the saved layout, and CType needs the loaded report
                            ' to be a GhabzCharge, or the cast throws and stops the run.
                            oReport = CType(XtraReport.FromFile(Method.SettingValueWithDefault("fastprinttemplate", ""), True), Zenrerix.Reports.GhabzCharge)
                        Else
                            oReport = New Zenrerix.Reports.GhabzCharge
                        End If
                        ' At this point the dataset holds only the current bill, so the export
                        ' contains just this unit.
                        oReport.DataSource = oDs
                        If countOfGroups = 1 Then
                            ' The file name matches the unit label on the bill: UnitNumber alone
                            ' with one group, otherwise the CostCalcTitle text followed by
                            ' UnitNumber.
                            oReport.ExportToPdf(pdfFolder & "\" & GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber") & ".pdf")
                        Else
                            oReport.ExportToPdf(pdfFolder & "\" & String.Format("{0} {1}", GridView2.GetRowCellDisplayText(rowIndexes(i), "CostCalcTitle"), GridView2.GetRowCellValue(rowIndexes(i), "UnitNumber")) & ".pdf")
                        End If
                        ' Each bill gets a new dataset so that each PDF holds only that bill.
                        ' Without this, every file would also contain all the earlier bills.
                        oDs = New Zenrerix.Reports.GhabzChargeDataSet
                    End If
                Next
            Else
                ' فردی
                Dim oDtPersonUnit As DataTable = Zenrerix.Core.Access.PersonUnit.GetPersonUnits(OwnerStatus.Owner Or OwnerStatus.Ceo, _
                                                ActiveStatus.Actives Or ActiveStatus.InActives, Method.Connection.ConnectionString, 0)
                ' oDtPersonUnit is loaded once before the loop for owners and CEOs, active and
                ' inactive. oDtDues later holds the current person's rows from it, not dues.
                Dim oDtDues As New DataTable
                ' oDUnitAssets receives every person-unit row of one unit. Its row count shows
                ' whether the unit has a single person-unit row.
                Dim oDUnitAssets As New DataTable
                ' حلقه زدن برای هر شخص انتخاب شده
                rowIndexes = GridView1.GetSelectedRows
                ' Each selected person gets one bill, keyed by PersonId. The rows come from
                ' GridView1 instead of the unit grid.
                For i As Integer = 0 To rowIndexes.Length - 1
                    ' PersonId is converted to Integer, so every selected row must have one.
                    Dim personId As Integer = GridView1.GetRowCellValue(rowIndexes(i), "PersonId")
                    waitDialog.Caption = "دریافت اطلاعات برای " & GridView1.GetRowCellDisplayText(rowIndexes(i), "PersonFullName")
                    ' اضافه کردن اطلاعات قبض به داده های گزارش
                    oRow = oDs.Tables("GhabzDT").NewRow
                    ' In person mode the bill key is the person id, so every dataset row of this
                    ' bill uses personId as GhabzNO.
                    oRow("GhabzNO") = personId
                    ' The header fields match unit mode, so both modes share one report layout for
                    ' the bill header.
                    oRow("GhabzCaption") = ghabzCaption
                    oRow("GhabzTitle") = ghabzTitle
                    oRow("GhabzCreatedDate") = ghabzCreatedDate
                    oRow("BrinenoLogo") = brinenoLogoFile
                    ' This is the same period caption used in unit mode.
                    oRow("UnitArea") = " " & ghabzNo
                    oDs.Tables("GhabzDT").Rows.Add(oRow)
                    ' اضافه کردن یادداشت
                    oRow = oDs.Tables("GhabzMemoDT").NewRow
                    oRow("GhabzNO") = personId
                    oRow("MemoText") = commentText
                    oDs.Tables("GhabzMemoDT").Rows.Add(oRow)
                    ' GhabzInfoDT takes the place of unit mode's PersonFullName, owner and tenant
                    ' tables with a single row of the person's details.
                    oRow = oDs.Tables("GhabzInfoDT").NewRow
                    oRow("GhabzNO") = personId
                    oRow("FullName") = GridView1.GetRowCellValue(rowIndexes(i), "PersonFullName")
                    ' شماره همراه
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "Mobile")) Then
                        oRow("Mobile") = ""
                    Else
                        oRow("Mobile") = GridView1.GetRowCellValue(rowIndexes(i), "Mobile")
                    End If
                    ' کد پستی
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "PostalCode")) Then
                        oRow("PostalCode") = ""
                    Else
                        oRow("PostalCode") = GridView1.GetRowCellValue(rowIndexes(i), "PostalCode")
                    End If

                    ' Missing numbers are printed as 0 rather than left blank.
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "TotalArea")) Then
                        oRow("TotalArea") = 0
                    Else
                        oRow("TotalArea") = GridView1.GetRowCellValue(rowIndexes(i), "TotalArea")
                    End If
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "Room")) Then
                        oRow("Room") = 0
                    Else
                        oRow("Room") = GridView1.GetRowCellValue(rowIndexes(i), "Room")
                    End If
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "Area")) Then
                        oRow("Area") = 0
                    Else
                        ' Unlike TotalArea, Area is rounded and given group separators, so 1234.6
                        ' prints as "1,235".
                        oRow("Area") = Convert.ToDouble(GridView1.GetRowCellValue(rowIndexes(i), "Area")).ToString("#,###,##0")
                    End If
                    ' The unit area part is appended only when PersonUnitArea is above zero.
                    If GridView1.GetRowCellValue(rowIndexes(i), "PersonUnitArea") > 0 Then
                        oRow("Area") &= " (واحدی: " & Convert.ToDouble(GridView1.GetRowCellValue(rowIndexes(i), "PersonUnitArea")).ToString("#,###,##0")
                    End If
                    If IsDBNull(GridView1.GetRowCellValue(rowIndexes(i), "TotalVRTier")) Then
                        oRow("TotalVRTier") = 0
                    Else
                        oRow("TotalVRTier") = GridView1.GetRowCellValue(rowIndexes(i), "TotalVRTier")
                    End If
                    oDs.Tables("GhabzInfoDT").Rows.Add(oRow)
                    ' اضافه کردن اخطار
                    If tsPrintEkhtar.IsOn = True And GridView1.GetRowCellValue(rowIndexes(i), "TotalVRTier") > CalcEditEkhtar.EditValue Then
                        oRow = oDs.Tables("GhabzEkhtarDT").NewRow
                        oRow("GhabzNO") = personId
                        oRow("MemoText") = MemoExEditEkhtar.Text
                        oDs.Tables("GhabzEkhtarDT").Rows.Add(oRow)
                    End If
                    ' اضافه کردن اطلاعات مربوط به بدهی ها
                    If tsPrintDuesList.IsOn Then
                        ' Each counter numbers one table: ownerJariIncome numbers GhabzDuesJariDT,
                        ' ownerOtherIncome GhabzDueDT and tenantOtherIncome GhabzCalcDT. The
                        ' summary rows continue the same counters.
                        Dim ownerJariIncome As Integer = 0
                        Dim ownerOtherIncome As Integer = 0
                        Dim tenantOtherIncome As Integer = 0
                        Dim ownerOldDueJariAddition As Double = 0
                        Dim ownerOldDueOtherAddition As Double = 0

                        ' The old-due boundary is the selected month, the same as in unit mode.
                        Dim ghabzDateNumber As String = String.Format("{0}/{1}", txtYear.Text, (cmbMonth.SelectedIndex + 1).ToString("00"))

                        ' Person mode filters dues by person across all of that person's units. It
                        ' adds no role suffix and does not check for former persons.
                        oDtDuesPivot.DefaultView.RowFilter = "[PersonId]=" & personId
                        oDtSumOfPrevDues = oDtDuesPivot.DefaultView.ToTable
                        For Each oRowPersonDue As DataRow In oDtSumOfPrevDues.Rows
                            ' Unlike unit mode, there is no per-person split and no owner or
                            ' tenant table here. The combined path always writes to GhabzCalcDT.
                            If chkPrintDuesSeparately.Checked Then
                                If oRowPersonDue("BaseDuesType") = BaseDuesType.Jari Then
                                    If chkPrintJariDues.Checked Then
                                        ' Old jari dues are summed only on the separate path with
                                        ' summaries on. Otherwise they are itemized in
                                        ' GhabzDuesJariDT.
                                        If chkPrintOldDuesAsSummary.Checked And oRowPersonDue("ChargeCreatedDate") < ghabzDateNumber Then
                                            ownerOldDueJariAddition += oRowPersonDue("Amount")
                                        Else
                                            oRow = oDs.Tables("GhabzDuesJariDT").NewRow
                                            oRow("GhabzNO") = personId
                                            oRow("Caption") = oRowPersonDue("DueTitle")
                                            If chkPrintDuesDeadlineDate.Checked Then
                                                If Not IsDBNull(oRowPersonDue("DeadlineForPayment")) Then
                                                    If oRowPersonDue("DeadlineForPayment").ToString.Length > 0 Then
                                                        oRow("Caption") &= " تا مهلت " & oRowPersonDue("DeadlineForPayment") & " تومان "
                                                    End If
                                                End If
                                            End If

                                            oRow("ChargeCreatedDate") = oRowPersonDue("ChargeCreatedDate")
                                            oRow("AmountNumber") = oRowPersonDue("Amount")
                                            ownerJariIncome += 1
                                            oRow("DueNumber") = ownerJariIncome
                                            oDs.Tables("GhabzDuesJariDT").Rows.Add(oRow)
                                        End If
                                    End If
                                ElseIf chkPrintOtherCharges.Checked Then
                                    If chkPrintOldDuesAsSummary.Checked And oRowPersonDue("ChargeCreatedDate") < ghabzDateNumber Then
                                        ownerOldDueOtherAddition += oRowPersonDue("Amount")
                                    Else
                                        oRow = oDs.Tables("GhabzDueDT").NewRow
                                        oRow("GhabzNO") = personId
                                        oRow("Caption") = oRowPersonDue("DueTitle")
                                        If chkPrintDuesDeadlineDate.Checked Then
                                            If Not IsDBNull(oRowPersonDue("DeadlineForPayment")) Then
                                                If oRowPersonDue("DeadlineForPayment").ToString.Length > 0 Then
                                                    oRow("Caption") &= " تا مهلت " & oRowPersonDue("DeadlineForPayment") & " تومان "
                                                End If
                                            End If
                                        End If
                                        oRow("ChargeCreatedDate") = oRowPersonDue("ChargeCreatedDate")
                                        oRow("AmountNumber") = oRowPersonDue("Amount")
                                        ownerOtherIncome += 1
                                        oRow("DueNumber") = ownerOtherIncome
                                        oDs.Tables("GhabzDueDT").Rows.Add(oRow)
                                    End If
                                End If
                            Else
                                ' This is the same kind filter as in unit mode: a due whose kind
                                ' checkbox is off is neither printed nor summed.
                                If (oRowPersonDue("BaseDuesType") = BaseDuesType.Jari And chkPrintJariDues.Checked) Or (oRowPersonDue("BaseDuesType") <> BaseDuesType.Jari And chkPrintOtherCharges.Checked) Then
                                    If chkPrintOldDuesAsSummary.Checked And oRowPersonDue("ChargeCreatedDate") < ghabzDateNumber Then
                                        If oRowPersonDue("BaseDuesType") = BaseDuesType.Jari Then
                                            ownerOldDueJariAddition += oRowPersonDue("Amount")
                                        Else
                                            ownerOldDueOtherAddition += oRowPersonDue("Amount")
                                        End If
                                    Else
                                        oRow = oDs.Tables("GhabzCalcDT").NewRow
                                        oRow("GhabzNO") = personId
                                        oRow("Caption") = oRowPersonDue("DueTitle")
                                        If chkPrintDuesDeadlineDate.Checked Then
                                            If Not IsDBNull(oRowPersonDue("DeadlineForPayment")) Then
                                                If oRowPersonDue("DeadlineForPayment").ToString.Length > 0 Then
                                                    oRow("Caption") &= " تا مهلت " & oRowPersonDue("DeadlineForPayment") & " تومان "
                                                End If
                                            End If
                                        End If
                                        oRow("ChargeCreatedDate") = oRowPersonDue("ChargeCreatedDate")
                                        oRow("AmountNumber") = oRowPersonDue("Amount")
                                        tenantOtherIncome += 1
                                        oRow("DueNumber") = tenantOtherIncome
                                        oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                                    End If
                                End If
                            End If
                        Next
                        ' بدهی های جاری گذشته
                        If ownerOldDueJariAddition > 0 Then
                            If chkPrintDuesSeparately.Checked Then
                                oRow = oDs.Tables("GhabzDuesJariDT").NewRow
                                oRow("GhabzNO") = personId
                                oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOldDueJariAddition
                                ownerJariIncome += 1
                                oRow("DueNumber") = ownerJariIncome
                                oDs.Tables("GhabzDuesJariDT").Rows.Add(oRow)
                            Else
                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                oRow("GhabzNO") = personId
                                oRow("Caption") = "مجموع بدهی های جاری گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOldDueJariAddition
                                tenantOtherIncome += 1
                                oRow("DueNumber") = tenantOtherIncome
                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                            End If
                        End If
                        ' بدهی های دیگر گذشته
                        If ownerOldDueOtherAddition > 0 Then
                            If chkPrintDuesSeparately.Checked Then
                                oRow = oDs.Tables("GhabzDueDT").NewRow
                                oRow("GhabzNO") = personId
                                oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOldDueOtherAddition
                                ownerOtherIncome += 1
                                oRow("DueNumber") = ownerOtherIncome
                                oDs.Tables("GhabzDueDT").Rows.Add(oRow)
                            Else
                                oRow = oDs.Tables("GhabzCalcDT").NewRow
                                oRow("GhabzNO") = personId
                                oRow("Caption") = "مجموع بدهی های دیگر گذشته مالک"
                                oRow("ChargeCreatedDate") = ""
                                oRow("AmountNumber") = ownerOldDueOtherAddition
                                tenantOtherIncome += 1
                                oRow("DueNumber") = tenantOtherIncome
                                oDs.Tables("GhabzCalcDT").Rows.Add(oRow)
                            End If
                        End If
                    End If
                    ' oDtDues holds this person's rows from the person-unit table. The formula and
                    ' expense loops below walk these rows.
                    oDtPersonUnit.DefaultView.RowFilter = "[PersonId]=" & personId
                    ' The copy fixes this person's rows before the loops below reuse
                    ' oDtPersonUnit's view for other filters.
                    oDtDues = oDtPersonUnit.DefaultView.ToTable
                    ' اگر فرمول محاسبه باید نمایش داده شود
                    If tsPrintChargeCalcKind.IsOn Then
                        ' addingTitles is a flat list of pairs, a group id followed by its
                        ' CostCalcTitle, which the loop below reads with Step 2. The IndexOf check
                        ' on the group id keeps one pair per group.
                        Dim addingTitles As New ArrayList
                        ' The formula section walks the person's units in oDtDues order,
                        ' collecting at most one group id and title pair per group.
                        For Each oRowPersonUnit As DataRow In oDtDues.Rows
                            ' A formula is listed for a unit only when CostDividerType is True and
                            ' either the person is not a cost divider or the unit has a single
                            ' person-unit row.
                            If oRowPersonUnit("CostDividerType") = True Then
                                ' Changing oDtPersonUnit's filter inside this loop does not
                                ' disturb the loop, because oDtDues is a separate copy made by
                                ' ToTable.
                                oDtPersonUnit.DefaultView.RowFilter = "[UnitId]=" & oRowPersonUnit("UnitId")
                                oDUnitAssets = oDtPersonUnit.DefaultView.ToTable
                                ' A unit with a single person-unit row qualifies even when its
                                ' person is a cost divider. A unit with several rows qualifies
                                ' only for a person whose IsCostDivider is False.
                                If oRowPersonUnit("IsCostDivider") = False Or oDUnitAssets.Rows.Count = 1 Then
                                    ' A group already listed is skipped, so a person with two
                                    ' units in one group gets one formula row for it.
                                    If addingTitles.IndexOf(oRowPersonUnit("GroupId")) < 0 Then
                                        addingTitles.Add(oRowPersonUnit("GroupId"))
                                        addingTitles.Add(oRowPersonUnit("CostCalcTitle"))
                                    End If
                                End If
                            End If
                        Next

                        ' Step 2 walks the pairs: titleIndex points to a group id and titleIndex +
                        ' 1 to its title. Two pairs give the indexes 0 and 2.
                        For titleIndex As Integer = 0 To addingTitles.Count - 1 Step 2
                            oRow = oDs.Tables("GhabzChargeFormulaDT").NewRow
                            oRow("GhabzNO") = personId
                            ' This is the same lookup as in unit mode: the last matching group row
                            ' wins, and no match leaves GroupFormula unset.
                            For formulaIndex As Integer = 0 To groupFormulas.Length / 2 - 1
                                If groupFormulas(formulaIndex, 0) = addingTitles(titleIndex) Then
                                    oRow("GroupFormula") = groupFormulas(formulaIndex, 1)
                                End If
                            Next
                            oRow("CostCalcTitle") = addingTitles(titleIndex + 1)
                            oDs.Tables("GhabzChargeFormulaDT").Rows.Add(oRow)
                        Next
                    End If
                    ' چاپ هزینه های موجود
                    If tsPrintExpenseList.IsOn Then
                        ' Expenses are printed for each of the person's units in oDtDues order,
                        ' all under the person's one GhabzNO.
                        For Each oRowPersonUnit As DataRow In oDtDues.Rows
                            oDtPersonUnit.DefaultView.RowFilter = "[UnitId]=" & oRowPersonUnit("UnitId")
                            oDUnitAssets = oDtPersonUnit.DefaultView.ToTable
                            ' Divided portions again take priority over the date-range table for
                            ' every unit of the person.
                            If oDtExpensePortions.Rows.Count > 0 Then
                                ' Person mode filters portions by both unit and person, unlike
                                ' unit mode, which filters by template title.
                                oDtExpensePortions.DefaultView.RowFilter = "[UnitId]=" & oRowPersonUnit("UnitId") & " And [PersonId]=" & personId
                                oDtExpenses = oDtExpensePortions.DefaultView.ToTable
                                ' radif starts again for each unit, so each of the person's units
                                ' is numbered from 1.
                                Dim radif As Integer = 0
                                For Each oRowExpense As DataRow In oDtExpenses.Rows
                                    oRow = oDs.Tables("GhabzExpense").NewRow
                                    oRow("GhabzNO") = personId
                                    If countOfGroups = 1 Then
                                        oRow("PersonFullName") = oRowPersonUnit("UnitNumber")
                                    Else
                                        ' In person mode the label comes from the person-unit
                                        ' row's CostCalcTitle field, not from a grid display text.
                                        oRow("PersonFullName") = String.Format("{0} {1}", oRowPersonUnit("CostCalcTitle"), oRowPersonUnit("UnitNumber"))
                                    End If

                                    Dim costFullName As String = ""
                                    If chkPrintCostFullName.Checked Then
                                        If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 1) Then
                                            If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                    costFullName = oRowExpense("FirstCostCalcTitle") & " "
                                                End If
                                            End If
                                        End If
                                        If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 2) Then
                                            If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                    costFullName = costFullName & (oRowExpense("SecondaryCostCalcTitle") & " ")
                                                End If
                                            End If
                                        End If
                                    End If
                                    If chkSameCostsAsOne.Checked Then
                                        Select Case cmbGroupExpensesBy.SelectedIndex
                                            Case 0
                                                Select Case oRowExpense("FirstLevelExpenseClass")
                                                    Case 1
                                                        costFullName = "دارایی "
                                                    Case 2
                                                        costFullName = "مسئولیت "
                                                    Case 3
                                                        costFullName = "درآمد "
                                                End Select
                                            Case 1
                                                If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                    If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = oRowExpense("FirstCostCalcTitle")
                                                    Else
                                                        costFullName = ""
                                                    End If
                                                Else
                                                    costFullName = ""
                                                End If
                                            Case 2
                                                If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                    If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = costFullName & oRowExpense("SecondaryCostCalcTitle")
                                                    Else
                                                        costFullName &= "عام"
                                                    End If
                                                Else
                                                    costFullName &= "عام"
                                                End If
                                            Case 3
                                                costFullName = costFullName & oRowExpense("ExpenseTitle")
                                        End Select
                                    Else
                                        costFullName = costFullName & oRowExpense("ExpenseTitle")
                                    End If

                                    oRow("CostFullName") = costFullName
                                    If Not chkSameCostsAsOne.Checked Then
                                        If chkPrintExpensePeriod.Checked Then
                                            If Not IsDBNull(oRowExpense("FromPrintExpenseDate")) Then
                                                If oRowExpense("FromPrintExpenseDate").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " از: " & oRowExpense("FromPrintExpenseDate")
                                                End If
                                            End If
                                            If Not IsDBNull(oRowExpense("ToPrintExpenseDate")) Then
                                                If oRowExpense("ToPrintExpenseDate").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " تا: " & oRowExpense("ToPrintExpenseDate")
                                                End If
                                            End If
                                        End If
                                        If chkPrintCostComment.Checked Then
                                            If Not IsDBNull(oRowExpense("Comment")) Then
                                                If oRowExpense("Comment").ToString.Length > 0 Then
                                                    oRow("CostFullName") &= " توضیح: " & oRowExpense("Comment")
                                                End If
                                            End If
                                        End If
                                        oRow("ExpenseTypeTitle") = oRowExpense("PersonExpenseTypeTitle")
                                    End If
                                    oRow("PersonUnitArea") = oRowExpense("TotalUnitArea")
                                    oRow("Amount") = oRowExpense("AmountSum")
                                    If oRowExpense("AmountSum") > 0 Or Not chkDontPrintExpenseWhenIsZero.Checked Then
                                        radif += 1
                                        oRow("DueNumber") = radif
                                        oDs.Tables("GhabzExpense").Rows.Add(oRow)
                                    End If
                                Next
                            ElseIf oDtAllExpenses.Rows.Count > 0 Then
                                ' Both conditions narrow the rows to this unit and this person, so
                                ' the shares of other persons on the same unit are left out.
                                oDtAllExpenses.DefaultView.RowFilter = "[UnitId]=" & oRowPersonUnit("UnitId") & " And [PersonId]=" & personId
                                oDtExpenses = oDtAllExpenses.DefaultView.ToTable
                                Dim radif As Integer = 0
                                For Each oRowExpense As DataRow In oDtExpenses.Rows
                                    If Not chkDontPrintExpenseWhenIsZero.Checked Or oRowExpense("AmountSum") > 0 Then
                                        oRow = oDs.Tables("GhabzExpense").NewRow
                                        oRow("GhabzNO") = personId
                                        If countOfGroups = 1 Then
                                            oRow("PersonFullName") = oRowPersonUnit("UnitNumber")
                                        Else
                                            oRow("PersonFullName") = String.Format("{0} {1}", oRowPersonUnit("CostCalcTitle"), oRowPersonUnit("UnitNumber"))
                                        End If

                                        Dim costFullName As String = ""
                                        If chkPrintCostFullName.Checked Then
                                            If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 1) Then
                                                If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                    If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = oRowExpense("FirstCostCalcTitle") & " "
                                                    End If
                                                End If
                                            End If
                                            If Not chkSameCostsAsOne.Checked Or (chkSameCostsAsOne.Checked And cmbGroupExpensesBy.SelectedIndex > 2) Then
                                                If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                    If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                        costFullName = costFullName & (oRowExpense("SecondaryCostCalcTitle") & " ")
                                                    End If
                                                End If
                                            End If
                                        End If
                                        If chkSameCostsAsOne.Checked Then
                                            Select Case cmbGroupExpensesBy.SelectedIndex
                                                Case 0
                                                    Select Case oRowExpense("FirstLevelExpenseClass")
                                                        Case 1
                                                            costFullName = "دارایی "
                                                        Case 2
                                                            costFullName = "مسئولیت "
                                                        Case 3
                                                            costFullName = "درآمد "
                                                    End Select
                                                Case 1
                                                    If Not IsDBNull(oRowExpense("FirstCostCalcTitle")) Then
                                                        If oRowExpense("FirstCostCalcTitle").ToString.Length > 0 Then
                                                            costFullName = costFullName & oRowExpense("FirstCostCalcTitle")
                                                        Else
                                                            costFullName &= ""
                                                        End If
                                                    Else
                                                        costFullName &= ""
                                                    End If
                                                Case 2
                                                    If Not IsDBNull(oRowExpense("SecondaryCostCalcTitle")) Then
                                                        If oRowExpense("SecondaryCostCalcTitle").ToString.Length > 0 Then
                                                            costFullName = costFullName & oRowExpense("SecondaryCostCalcTitle")
                                                        Else
                                                            costFullName &= "عام"
                                                        End If
                                                    Else
                                                        costFullName &= "عام"
                                                    End If
                                                Case 3
                                                    costFullName = costFullName & oRowExpense("ExpenseTitle")
                                            End Select
                                        Else
                                            costFullName = costFullName & oRowExpense("ExpenseTitle")
                                        End If

                                        oRow("CostFullName") = costFullName
                                        If Not chkSameCostsAsOne.Checked Then
                                            If chkPrintExpensePeriod.Checked Then
                                                If Not IsDBNull(oRowExpense("FromPrintExpenseDate")) Then
                                                    If oRowExpense("FromPrintExpenseDate").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " از: " & oRowExpense("FromPrintExpenseDate")
                                                    End If
                                                End If
                                                If Not IsDBNull(oRowExpense("ToPrintExpenseDate")) Then
                                                    If oRowExpense("ToPrintExpenseDate").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " تا: " & oRowExpense("ToPrintExpenseDate")
                                                    End If
                                                End If
                                            End If
                                            If chkPrintCostComment.Checked Then
                                                If Not IsDBNull(oRowExpense("Comment")) Then
                                                    If oRowExpense("Comment").ToString.Length > 0 Then
                                                        oRow("CostFullName") &= " توضیح: " & oRowExpense("Comment")
                                                    End If
                                                End If
                                            End If
                                            oRow("ExpenseTypeTitle") = oRowExpense("PersonExpenseTypeTitle")
                                        End If
                                        oRow("PersonUnitArea") = oRowExpense("TotalUnitArea")
                                        oRow("Amount") = oRowExpense("AmountSum")

                                        ' radif counts only the rows that are added, so each
                                        ' unit's list is numbered without gaps.
                                        radif += 1
                                        oRow("DueNumber") = radif
                                        oDs.Tables("GhabzExpense").Rows.Add(oRow)
                                    End If
                                Next
                            End If
                        Next
                    End If
                    If tsPrintIncomeList.IsOn Then
                    End If
                    ' اضافه کردن تخفیفات
                    If tsPrintDiscounts.IsOn Then
                        ' Person discounts are matched on person only, across all units, and get
                        ' no role suffix.
                        oDtAllDiscounts.DefaultView.RowFilter = "[PersonId]=" & personId
                        ' The person filter keeps discounts from all of the person's units in one
                        ' list, in the table's order.
                        oDtDiscounts = oDtAllDiscounts.DefaultView.ToTable
                        For radif As Integer = 0 To oDtDiscounts.Rows.Count - 1
                            oRow = oDs.Tables("GhabzDiscount").NewRow
                            oRow("GhabzNO") = personId
                            oRow("DiscountDateNumber") = oDtDiscounts.Rows(radif)("ExpenseTitle") & " ماه " & oDtDiscounts.Rows(radif)("DiscountDateNumber")
                            oRow("ChargeCreatedDate") = oDtDiscounts.Rows(radif)("Amount")
                            oRow("DueNumber") = oDtDiscounts.Rows(radif)("AmountSum")
                            oRow("GhabzMemoDT") = oDtDiscounts.Rows(radif)("Comment")
                            oDs.Tables("GhabzDiscount").Rows.Add(oRow)
                        Next
                    End If
                    ' ذخیره قبض هر شخص در یک فایل جداگانه
                    If pdfFolder <> "" Then
                        ' The same report choice is made as in unit mode, again for every person's
                        ' export.
                        If Method.SettingValueWithDefault("GhabzChargeTelveNo", "fastprintingtype") = "0" Then
                            oReport = CType(XtraReport.FromFile(Method.SettingValueWithDefault("fastprinttemplate", ""), True), Zenrerix.Reports.GhabzCharge)
                        Else
                            oReport = New Zenrerix.Reports.GhabzCharge
                        End If
                        ' The dataset holds only this person's bill when it is bound and exported.
                        oReport.DataSource = oDs
                        ' File names start with the person id, so two persons with the same name
                        ' still get separate files.
                        oReport.ExportToPdf(pdfFolder & "\" & String.Format("{0} {1}", personId, GridView1.GetRowCellDisplayText(rowIndexes(i), "PersonFullName")) & ".pdf")
                        ' Each person gets a new dataset so that each PDF holds only that person's
                        ' bill.
                        oDs = New Zenrerix.Reports.GhabzChargeDataSet
                    End If
                Next
            End If
            ' The wait dialog is hidden before the modal preview or the folder window appears. The
            ' Using block disposes of it afterwards.
            waitDialog.Hide()
            ' In preview mode, oDs holds every bill and all of them go into one report.
            If pdfFolder = "" Then
                ' In preview mode the template setting is read once, after all bills are built.
                ' "0" loads the layout file in place of the default oReport, and any other value
                ' keeps the report created at the start.
                Dim useAlternateReportFormat As String = Method.SettingValueWithDefault("GhabzChargeTelveNo", "fastprintingtype")
                If useAlternateReportFormat = "0" Then
                    oReport = CType(XtraReport.FromFile(Method.SettingValueWithDefault("fastprinttemplate", ""), True), Zenrerix.Reports.GhabzCharge)
                End If
                ' The report is bound only after every bill is in oDs, so a single report shows
                ' them all.
                oReport.DataSource = oDs
                ' ReportPrintTool wraps the report so that it can be shown in the preview window.
                Dim pt As New ReportPrintTool(oReport)
                ' Passing False builds all pages before the preview opens, instead of building
                ' them in the background.
                pt.Report.CreateDocument(False)
                ' ShowPreviewDialog is modal, so the method returns only after the preview is
                ' closed.
                pt.ShowPreviewDialog()
            Else
                ' Starting a folder path opens it in the Windows shell, showing the exported PDFs.
                Dim PDFProcess As System.Diagnostics.Process = System.Diagnostics.Process.Start(pdfFolder)
            End If
        End Using
    End Sub

End Class
