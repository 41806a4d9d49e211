Imports System.Reflection
Imports System.Windows.Forms
Imports Zenrerix.Core.Access

''' <summary>
''' The report and print jobs through their own forms on a fresh database, as the program opens them.
''' </summary>
Public Class ReportFormsTests
    Inherits FormTest

    ''' <summary>
    ''' Runs the work and gives the texts that the report preview windows it opens print, in order
    ''' (the stand-in's preview keeps its pages in its own view).
    ''' </summary>
    Private Shared Function Previewed(ByVal work As Action) As String
        ' Gathers the printed text of every preview window the work opens. Each window is searched
        ' for a direct child control whose type is named PagesView. Its pages are reached through
        ' the values Part gives for "document" and then "Pages". Each page is walked as a sequence
        ' of items, and each item's Text value is added in page order. A window without such a
        ' view adds nothing but is still closed.
        Dim texts As New List(Of String)
        ' The handler runs once for each window that Dialogs.Answer catches while the work runs.
        ' The handler closes each window itself, so the work can go on to its next window or
        ' return.
        Dialogs.Answer(work, Sub(window)
                                 Dim pages As Control = window.Controls.Cast(Of Control).FirstOrDefault(Function(c) c.GetType().Name = "PagesView")
                                 If pages IsNot Nothing Then
                                     For Each page As IEnumerable In Part(Part(pages, "document"), "Pages")
                                         texts.AddRange(page.Cast(Of Object).Select(Function(item) CStr(Part(item, "Text"))))
                                     Next
                                 End If
                                 ' Closing here matters: if a caught preview were left open, the
                                 ' work that opened it would not finish.
                                 window.Close()
                             End Sub)
        ' Items are joined with "|", and empty items stay in place. For example, the items "700",
        ' "800", "" and "1" give "700|800||1", which is the shape the overpaid-unit test looks
        ' for.
        Return String.Join("|", texts)
    End Function

    ''' <summary>
    ''' A new unit of the building with its owner and, when named, its tenant: the unit's id and the
    ''' people's ids.
    ''' </summary>
    Private Function NewUnit(ByVal name As String, ByVal owner As String, Optional ByVal tenant As String = Nothing) As (Unit As Integer, Owner As Integer, Tenant As Integer)
        ' Each Database.Insert result is used as the new row's id. The unit is always put in group
        ' 1 with Metraj 100 and stage 1.
        Dim unit As Integer = Database.Insert("INSERT INTO Unit (UnitName, GroupID, Metraj, stage) VALUES (?, 1, 100, 1)", name)
        Dim ownerId As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES (?)", owner)
        ' The owner's link is active, marked as owner, and counts 2 persons.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount) VALUES (?, ?, 1, 1, 2)", ownerId, unit)
        ' With no tenant the third item is 0. Callers read .Tenant only after passing a tenant
        ' name.
        If tenant Is Nothing Then Return (unit, ownerId, 0)
        Dim tenantId As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES (?)", tenant)
        ' The tenant's link is active and counts 3 persons, with IsOwner 0. Its dates run from
        ' 1402/01/01 to 1499/01/01, which spans every period the tests choose.
        Database.Insert("INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active, PersonCount, EntryDate, EndDate) VALUES (?, ?, 0, 1, 3, '1402/01/01', '1499/01/01')", tenantId, unit)
        Return (unit, ownerId, tenantId)
    End Function

    ''' <summary>
    ''' The rows a grid shows, each as its fields' values joined by "|".
    ''' </summary>
    Private Shared Function Rows(ByVal grid As Object, ByVal ParamArray fields() As String) As String()
        ' With late binding the grid may be bound either to a DataSet, with DataMember naming the
        ' table, or directly to a DataTable. Both cases resolve to the DataTable that is read.
        Dim table As DataTable = If(TypeOf grid.DataSource Is DataSet, grid.DataSource.Tables(grid.DataMember), grid.DataSource)
        ' Convert.ToString turns DBNull into an empty string, so a missing value shows as nothing
        ' between bars. For example, a unit with no tenant gives "A2|Owner2||".
        Return table.Rows.Cast(Of DataRow).Select(Function(row) String.Join("|", fields.Select(Function(field) Convert.ToString(row(field))))).ToArray()
    End Function

    <Fact>
    Public Sub AReceiptPrintsItsPayerAmountAndPayKind()
        ' A payer and one receipt of 250000 with PayKind '3' and comment Note1.
        Dim person As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Payer1')")
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo, PayKind, Comment) VALUES ('1402/05/01', 250000, ?, 7, '3', 'Note1')", person)
        ' The receipt's id is passed in the ArrayList, so the listing is narrowed to that receipt.
        ' The other arguments are fixed values, and the table this returns is what gets printed.
        Dim payments As DataTable = Core.Access.Payments.ListPayments("", "", "", "", "", "", "", True, "", "", Core.ChequeStatus.All, True, "", New ArrayList From {receipt}, "", "", "",
                                                          A.l.Connection.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, Core.PayMethods.All, False, False)
        ' The receipt print opens a preview, and the test reads that preview's text.
        Dim text As String = Previewed(Sub() PrintReports.ResidDaryaftVajh(payments, "", A.l.Connection.ConnectionString, ""))
        Assert.Contains("Payer1", text)
        Assert.Contains("Note1", text)
        ' The receipt's PayKind '3' is expected to print as چک.
        Assert.Contains("چک", text)
    End Sub

    <Fact>
    Public Sub TheCostsReportListsTheCostsAndPreviewsThem()
        ' One cost kind with two costs in group 1. The first cost is 900 with 400 paid, and the
        ' second is 300 with nothing paid.
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Elevator', 1)")
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, MoneyT, CostDate) VALUES (?, 1, 900, 400, '1402/02/01')", kind)
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, MoneyT, CostDate) VALUES (?, 1, 300, 0, '1402/03/01')", kind)
        Using report As New rptHazineh()
            report.Show()
            ' The search has to run before the grid holds a table.
            Find(report, "btnSearch").PerformClick()
            Dim rows As DataTable = Find(report, "grdResult").DataSource
            ' Unpaid is the amount minus MoneyT: 900 − 400 = 500, and 300 − 0 = 300.
            Assert.Equal({"Elevator|900|500", "Elevator|300|300"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("نام_هزینه") & "|" & r("مقدار_هزینه") & "|" & r("پرداخت_نشده")).ToArray())
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            Assert.Contains("Elevator", text)
            Assert.Contains("900", text)
            ' The preview text must not carry the name DataTable1.
            Assert.DoesNotContain("DataTable1", text)
        End Using
        ' A setting the form cannot load is shown, not passed over with the form half loaded.
        Settings.SetSettingValue("rptHazineh_CostGroupBy", "", 1, Database.ConnectionString)
        ' After the setting is emptied, opening the form must raise exactly one message, and its
        ' text must equal A.i.hh(1927).
        Using report As New rptHazineh()
            ' Dialogs.Answer with only the work returns what was shown. Here that result must hold
            ' that single text and nothing more.
            Assert.Equal({A.i.hh(1927)}, Dialogs.Answer(AddressOf report.Show))
        End Using
    End Sub

    <Fact>
    Public Sub ACostsVoucherPrintsItsKindAndAmount()
        ' The language setting is set to en before the workspace is opened.
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('SysLanguage', 'en')")
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Cleaning', 1)")
        ' The cost and its full payment are both dated today in the Persian calendar, and the
        ' cost's 900 is fully paid through MoneyT.
        Dim cost As Integer = Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT) VALUES (?, 900, ?, 1, 900)", kind, Zenrerix.Core.PersianTools.GetPersianDate(Now))
        Database.Insert("INSERT INTO ExpensePaymentHistory (CostID, PayDate, Amount, PayKind) VALUES (?, ?, 900, '0')", cost, Zenrerix.Core.PersianTools.GetPersianDate(Now))
        Using workspace As New optHazineha()
            workspace.Show()
            Dim view As Object = Part(workspace, "grdviewExpense")
            ' LocateByValue finds the grid row whose ExpID is the new cost, and that row is
            ' focused. The voucher print then works from the focused row.
            view.FocusedRowHandle = view.LocateByValue("ExpID", cost)
            Dim text As String = Previewed(Sub() Part(workspace, "btnPrintResid").PerformClick())
            Assert.Contains("Cleaning", text)
            Assert.Contains("900", text)
        End Using
    End Sub

    <Fact>
    Public Sub TheCostsChartDrawsTheKindsCostsInTheGroupAndTheirForecast()
        ' Two kinds are set up so the chart can be shown to keep only the chosen one. The Gas cost
        ' of 900 must not appear.
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Water', 1)")
        Dim other As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Gas', 1)")
        ' The first Water cost has StartDate and FinishDate set, so its point is labelled with
        ' that range instead of its CostDate.
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate, StartDate, FinishDate) VALUES (?, 1, 700, '1402/03/01', '1402/01/01', '1402/02/31')", kind)
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate) VALUES (?, 1, 500, '1402/05/01')", kind)
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate) VALUES (?, 1, 900, '1402/04/01')", other)
        ' This cost is dated 1403, after the chosen end date of 1402/12/29, so it is left out.
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate) VALUES (?, 1, 800, '1403/04/01')", kind)
        ' The forecast is built from this 650 recurring amount.
        Database.Insert("INSERT INTO RecurringCosts (CostKindID, GroupID, Amount) VALUES (?, 1, 650)", kind)
        Using chart As New rpthazinehChart()
            chart.Show()
            Part(chart, "slueCostKind").EditValue = kind
            Part(chart, "GroupSelector1").EditValue = 1
            Part(chart, "PersianDatePickerStartDate").PersianText.Text = "1402/01/01"
            Part(chart, "PersianDatePickerEndDate").PersianText.Text = "1402/12/29"
            ' Each chart point is read as FullText=Value from the form's DataTable1. The lambda is
            ' called after each draw so that it reads the fresh rows.
            Dim points = Function() CType(Part(chart, "DataTable1"), DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("FullText") & "=" & r("Value")).ToArray()
            Part(chart, "cmbKind").SelectedIndex = 0
            Find(chart, "btnDraw").PerformClick()
            ' Kind choice 0 plots the real costs of Water in the period: 700 under its date range
            ' and 500 on 1402/05/01.
            Assert.Equal({"1402/01/01-1402/02/31=700", "1402/05/01=500"}, points())
            Part(chart, "cmbKind").SelectedIndex = 1
            Find(chart, "btnDraw").PerformClick()
            ' Kind choice 1 keeps the same points but gives each the recurring 650.
            Assert.Equal({"1402/01/01-1402/02/31=650", "1402/05/01=650"}, points())
            ' The chart prints in a preview that needs no printer, under its title.
            Assert.Equal(1, Dialogs.Answer(Sub() Find(chart, "btnPrint").PerformClick()).Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheRentsReportShowsTheUnitsWithoutATenant()
        ' A1 has an active tenant, so it must not be listed.
        NewUnit("A1", "Owner1", "Tenant1")
        NewUnit("A2", "Owner2")
        ' A unit whose tenant has left.
        Dim left = NewUnit("A3", "Owner3", "Tenant3")
        ' Database.Scalar is used here to run an update. It makes Tenant3's link inactive, so A3
        ' counts as having no tenant.
        Database.Scalar("UPDATE PersonUnit SET Active = 0 WHERE PersonID = ?", left.Tenant)
        Using report As New rptUnitRents()
            report.Show()
            ' Only A2, which never had a tenant, and A3, whose tenant left, come back. The tenant
            ' name and rent finish date are empty for both.
            Assert.Equal({"A2|Owner2||", "A3|Owner3||"}, Rows(Find(report, "gridUnit"), "UnitID", "OwnerName", "TenantName", "RentFinishDate"))
        End Using
    End Sub

    <Fact>
    Public Sub TheResidentsTurnoverListsTheChangesOfThePeriod()
        Dim unit = NewUnit("A1", "Owner1")
        ' Two residence changes for the same unit. Only the one dated in 1402 falls inside the
        ' period chosen below.
        Database.Insert("INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, StatusID, PersonCount) VALUES ('1402/03/01', ?, ?, 1, 4)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, StatusID, PersonCount) VALUES ('1401/03/01', ?, ?, 1, 2)", unit.Unit, unit.Owner)
        Using report As New rptResidenceChanges()
            report.Show()
            Find(report, "PersianDatePickerStartDate").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePickerEndDate").PersianText.Text = "1402/12/29"
            Find(report, "btnSearch").PerformClick()
            ' The single row carries the 1402/03/01 change with its 4 persons and the owner's id.
            Assert.Equal({"1402/03/01|4|" & unit.Owner}, Rows(Find(report, "grdResult"), "Date", "Count", "PersonID"))
        End Using
    End Sub

    <Fact>
    Public Sub TheChargeListShowsEachUnitsChargeOfTheMonth()
        Dim unit = NewUnit("A1", "Owner1")
        ' One 700 charge for month 05 of 1402, plus a residence change made earlier that records 4
        ' persons.
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO ResidenceRecords (ChangeDate, UnitIDNew, PersonID, StatusID, PersonCount) VALUES ('1402/03/01', ?, ?, 3, 4)", unit.Unit, unit.Owner)
        Dim parking As Integer = Database.Insert("INSERT INTO UnitAssetType (Name) VALUES ('Parking')")
        ' The unit's parking asset for 1402/05 is 2 items at 50 each, 100 in all.
        Database.Insert("INSERT INTO UnitAssetChargeDetail (UnitAssetTypeID, UnitAmount, Count, TotalAmount, UnitIDNew, PersonID, ChargeDate) VALUES (?, 50, 2, 100, ?, ?, '1402/05')", parking, unit.Unit, unit.Owner)
        Using report As New rptListCharge()
            report.Show()
            Find(report, "txtYear").Text = "1402"
            ' Month choice 4 is taken as month 05 here, the month of the charge above.
            Find(report, "ComboBoxEditMonth").SelectedIndex = 4
            ' Building the list must raise no message at all.
            Assert.Empty(Dialogs.Answer(Sub() Find(report, "btnCreateList").PerformClick()))
            ' The assets column joins each asset as name:count:total, which gives Parking:2:100.
            Assert.Equal({"A1|Owner1|700|4|Parking:2:100"}, Rows(Find(report, "grdResult"), "UnitName", "PersonName", "Amount", "PersonCount", "UnitAssets"))
        End Using
    End Sub

    <Fact>
    Public Sub AQuartersChargeListSharesTheCostsOfTheMonthBeforeTheQuarter()
        Dim unit = NewUnit("A1", "Owner1")
        ' These two settings switch the list to quarters and to sharing the previous month's costs
        ' among units.
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('CalendarType', 'Show')")
        Database.Insert("INSERT INTO MonthlyChargeFormula (GroupID, UnitPortionOfCostsBasedOnPastMonth) VALUES (1, 1)")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/07/01', 900, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title) VALUES ('Lift')")
        ' The Lift cost of 300 falls in month 06, and the whole 300 is assigned to A1 as its
        ' portion.
        Dim cost As Integer = Database.Insert("INSERT INTO Cost (CostKindID, Amount, CostDate, GroupID, MoneyT) VALUES (?, 300, '1402/06/10', 1, 0)", kind)
        Database.Insert("INSERT INTO ExpenseUnitPortionBasedOnParameters (CostID, Amount, UnitIDNew, PersonID) VALUES (?, 300, ?, ?)", cost, unit.Unit, unit.Owner)
        Using report As New rptListCharge()
            report.Show()
            Find(report, "txtYear").Text = "1402"
            ' The third quarter starts in month 07, so its costs are those of month 06.
            Find(report, "ComboBoxEditMonth").SelectedIndex = 2
            ' Building the quarter's list must raise no message.
            Assert.Empty(Dialogs.Answer(Sub() Find(report, "btnCreateList").PerformClick()))
            ' A1's row carries the 900 due of 1402/07 together with the Lift portion of 300 taken
            ' from month 06.
            Assert.Equal({"A1|900|Lift:300"}, Rows(Find(report, "grdResult"), "UnitName", "Amount", "PortionOfCosts"))
        End Using
    End Sub

    <Fact>
    Public Sub UnderTheHijriCalendarTheChargeListOffersTodaysHijriMonth()
        ' The form is opened with this calendar setting present, and it is expected to work from
        ' the Hijri calendar.
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('UseGregorianCalendar', 'Show')")
        Dim hijri As New Globalization.HijriCalendar()
        Using report As New rptListCharge()
            report.Show()
            ' The expected entry is chosen by position. Hijri month m maps to entry (m − 1) × 3 of
            ' gstrMonths, so month 1 gives entry 0 and month 4 gives entry 9.
            Assert.Equal(ChargeCalculation.gstrMonths((hijri.GetMonth(Today) - 1) * 3), Find(report, "ComboBoxEditMonth").Text)
        End Using
    End Sub

    ''' <summary>
    ''' An account that starts with 1000, takes in a receipt of 500 and pays out 200.
    ''' </summary>
    Private Function NewAccount() As Integer
        ' The account opens with 1000. A receipt of 500 goes in on 1402/02/01, and a 200 fee comes
        ' out on 1402/03/01.
        Dim account As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Bank1', 1, 1000)")
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo, AccountID) VALUES ('1402/02/01', 500, 1, 1, ?)", account)
        Database.Insert("INSERT INTO ExtraTransaction (TransDate, AccountID, DepositAmount, WithdrawAmount, Description) VALUES ('1402/03/01', ?, 0, 200, 'Fee')", account)
        Return account
    End Function

    <Fact>
    Public Sub TheTransactionsOfAnAccountCarryItsBalanceAndPrint()
        Dim account As Integer = NewAccount()
        ' A logo position setting is added before the report is printed.
        Database.Insert("INSERT INTO Settings (Variable, VValue) VALUES ('LogoPosition', 'Right')")
        Using report As New rptTarakonesh()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            ' Only this account's movements are calculated.
            Find(report, "cmbAccounts").EditValue = account
            Find(report, "btnCalc").PerformClick()
            ' The first row is the opening balance with Inc and Dec empty. Each row after it
            ' carries the running balance: 1000 + 500 = 1500, then 1500 − 200 = 1300.
            Assert.Equal({"||1000", "500|0|1500", "0|200|1300"}, Rows(Find(report, "grdResult"), "Inc", "Dec", "Mandeh"))
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            Assert.Contains("Fee", text)
            ' The printed balance carries a thousands separator, so it reads 1,300.
            Assert.Contains("1,300", text)
        End Using
    End Sub

    <Fact>
    Public Sub TheAccountsTurnoverSumsEachAccountsMovementsToItsBalance()
        Dim account As Integer = NewAccount()
        Using report As New rptTarakoneshSummary()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "btnCalc").PerformClick()
            ' The summary must hold a row for this account that sums its movements: 500 in, 200
            ' out, and 1300 at the end. Other accounts may appear as well, so Contains is used
            ' rather than an exact match.
            Assert.Contains(account & "|1000|500|200|1300", Rows(Find(report, "grdResult"), "Account", "Title", "Inc", "Dec", "Mandeh"))
        End Using
    End Sub

    <Fact>
    Public Sub TheDuesReportListsTheDuesAndPrintsWhatRemains()
        Dim unit = NewUnit("A1", "Owner1")
        ' A1 has two dues: one of 700 with 200 paid, and one of 300 paid in full. A2 has a 900 due
        ' with nothing paid.
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, 200, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, Paid, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/06/01', 300, 300, 1, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Dim other = NewUnit("A2", "Owner2")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/07/01', 900, ?, ?, 1, 1)", other.Unit, other.Owner)
        Using report As New rptDues()
            report.Show()
            ' Period choice 7 is picked before listing. With it, all three dues across months 05
            ' to 07 come back.
            Find(report, "cmbPeriod").SelectedIndex = 7
            Find(report, "btnList").PerformClick()
            ' No unit is chosen: every unit's dues are listed.
            Assert.Equal({"1402/05/01|700|500", "1402/06/01|300|0", "1402/07/01|900|900"}, Rows(Find(report, "GridControl1"), "DuesDate", "Amount", "RemainAmount"))
            ' With pay status 6 only the fully paid due is left.
            Find(report, "cmbPayStatus").EditValue = CByte(6)
            Find(report, "btnList").PerformClick()
            Assert.Equal({"1402/06/01|300|0"}, Rows(Find(report, "GridControl1"), "DuesDate", "Amount", "RemainAmount"))
            Find(report, "cmbPayStatus").EditValue = CByte(4)
            Find(report, "btnList").PerformClick()
            ' With pay status 4 the printed list must still show the 500 remaining and A1's owner.
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            Assert.Contains("500", text)
            Assert.Contains("Owner1", text)
        End Using
    End Sub

    <Fact>
    Public Sub AVirtualAccountTakesInTheReceiptsOfItsDuesKinds()
        Dim unit = NewUnit("A1", "Owner1")
        Dim account As Integer = Database.Insert("INSERT INTO VirtualAccounts (Title, Active, InitialAmount) VALUES ('Repairs', 1, 100)")
        ' Dues kind 1 is tied to the Repairs account, which starts at 100.
        Database.Insert("INSERT INTO VirtualAccountForDuesTypeAndKind (VirtualAccountID, DuesKindID, Active) VALUES (?, 1, 1)", account)
        Dim due As Integer = Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Dim receipt As Integer = Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo) VALUES ('1402/05/02', 400, ?, 1)", unit.Owner)
        ' The 400 receipt is tied to the kind-1 due through its detail row, so it counts as an
        ' inflow of the virtual account.
        Database.Insert("INSERT INTO RecMoneyDetails (RecMoneyID, DuesID, PartialAmount, PayDate) VALUES (?, ?, 400, '1402/05/02')", receipt, due)
        Using report As New rptVirtualAccounts()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "btnCalc").PerformClick()
            ' The closing amount is the initial 100 plus 400 received minus 0 paid out, which
            ' gives 500.
            Assert.Equal({"Repairs|100|400|0|500"}, Rows(Find(report, "grdResult"), "عنوان", "موجودی اولیه", "گردش عریضی واریزیهاجاری", "گردش عریضی پرداختی هاجاری", "باقیمانده"))
        End Using
    End Sub

    <Fact>
    Public Sub APersonsStatementRunsHisDuesAndReceiptsToHisBalanceAndPrints()
        Dim unit = NewUnit("A1", "Owner1")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo) VALUES ('1402/05/10', 500, ?, 1)", unit.Owner)
        ' A locked credit of 100 is recorded for the owner. It must not move the balance in the
        ' grid, but it has to appear in the print.
        Database.Insert("INSERT INTO CreditLock (PersonID, LockType, Amount, LockDate) VALUES (?, 1, 100, '1402/01/01')", unit.Owner)
        Using report As New rptPerson()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            ' The statement is drawn only for the owner.
            Find(report, "PersonSelector1").EditValue = unit.Owner
            Find(report, "btnCalc").PerformClick()
            ' The running balance is credit minus debit. The 700 due takes it to −700, and the 500
            ' receipt brings it to −200.
            Assert.Equal({"700|0|-700", "0|500|-200"}, Rows(Find(report, "grdResult"), "بدهکار", "بستانکار", "مانده"))
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            Assert.Contains("Owner1", text)
            ' The print states the final balance as a debt of 200.
            Assert.Contains("بدهکار: 200", text)
            ' The locked credit follows the balance as the batch print joins them.
            Assert.Contains("200؛ اعتبار قفل شده: 100", text)
        End Using
    End Sub

    <Fact>
    Public Sub TheBatchPrintListsThePeopleOfTheChosenGroup()
        NewUnit("A1", "Owner1", "Tenant1")
        Using report As New rptPerson()
            report.Show()
            ' Group choice 0 lists both owners and tenants, while choice 1 lists only owners. The
            ' grid is refreshed when the choice changes, without any button being pressed.
            Find(report, "cmbNameOf").SelectedIndex = 0
            Assert.Equal({"Owner1", "Tenant1"}, Rows(Find(report, "GridControlMultiPrint"), "نام کامل"))
            Find(report, "cmbNameOf").SelectedIndex = 1
            Assert.Equal({"Owner1"}, Rows(Find(report, "GridControlMultiPrint"), "نام کامل"))
        End Using
    End Sub

    <Fact>
    Public Sub ThePersonsSummaryGivesEachPersonsDuesReceiptsAndWhatHeMustPay()
        Dim unit = NewUnit("A1", "Owner1")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo) VALUES ('1402/05/10', 500, ?, 1)", unit.Owner)
        Using report As New rptPersonsSummary()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "cmbNameOf").SelectedIndex = 0
            Find(report, "btnCalc").PerformClick()
            ' The owner has 700 in dues and 500 in payments. That gives credit −200 and 200 still
            ' to pay.
            Assert.Equal({"Owner1|700|500|-200|200"}, Rows(Find(report, "grdResult"), "FullName", "DuesAmount", "PaymentsAmount", "Credit", "ToPay"))
        End Using
    End Sub

    <Fact>
    Public Sub TheUnitsDebtListsTheDebtorUnitsAndPrintsThem()
        Dim debtor = NewUnit("A1", "Owner1")
        ' A2 has no dues, so it must not appear among the debtors.
        NewUnit("A2", "Owner2")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", debtor.Unit, debtor.Owner)
        Using report As New rptBedehiVahedha()
            report.Show()
            ' The period starts on the first day of the first transaction's year.
            Assert.Equal("1402/01/01", Find(report, "PersianDatePickerFromDate").PersianText.Text)
            Find(report, "PersianDatePickerFromDate").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePickerEndDate").PersianText.Text = "1402/12/29"
            Find(report, "cmbUnits").EditValue = 1
            Find(report, "btnCreateReport").PerformClick()
            ' The single debtor row carries the 700 due, and all of it is still to pay.
            Assert.Equal({"A1|Owner1|700|700"}, Rows(Find(report, "grdResult"), "UnitNumber", "PersonName", "DebitAmount", "ToPay"))
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            Assert.Contains("Owner1", text)
        End Using
    End Sub

    <Fact>
    Public Sub AUnitsDuesShowWhatRemainsOfThemAndPrint()
        Dim unit = NewUnit("A1", "Owner1")
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, 200, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, Paid, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/06/01', 300, 300, 1, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        Using report As New rptUnitDues()
            report.Show()
            ' The unit list is filled when the form is shown.
            Assert.Equal({"A1"}, Rows(Find(report, "grdUnits"), "UnitNum"))
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "UnitSelector1").EditValue = unit.Unit
            Find(report, "btnCalc").PerformClick()
            ' The not-paid column is the amount minus the paid amount: 700 − 200 = 500, and 300 −
            ' 300 = 0.
            Assert.Equal({"700|200|500", "300|300|0"}, Rows(Find(report, "grdResult"), "Amount", "PaidAmount", "NotPaidAmount"))
            Dim text As String = Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick())
            ' The print states the 500 remaining on the unit.
            Assert.Contains("مانده از تراز = 500", text)
        End Using
    End Sub

    <Fact>
    Public Sub AnOverpaidUnitPrintsAsPaidInTheUnitsSummary()
        Dim unit = NewUnit("A1", "Owner1")
        ' The due of 700 was overpaid with 800 and is marked as paid.
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, Paid, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, 800, 1, ?, ?, 1, 1)", unit.Unit, unit.Owner)
        ' The layout setting at its default marker keeps the built-in report.
        Settings.SetSettingValue("rptUnitDues_ReportFile", "(default)", 1, Database.ConnectionString)
        Using report As New rptUnitDues()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            ' Summary mode is switched on and every unit is selected, so the multi-print covers
            ' all units at once.
            Find(report, "tsSummary").IsOn = True
            Find(report, "btnSelectAll").PerformClick()
            Dim text As String = Previewed(Sub() Find(report, "btnPrintMulti").PerformClick())
            ' The summary line carries the amount 700, the paid 800, an empty field and the paid
            ' flag 1, in that order.
            Assert.Contains("700|800||1|", text)
        End Using
    End Sub

    <Fact>
    Public Sub TheUnitsShareACostByItsKindsDivisionMethod()
        Dim first = NewUnit("A1", "Owner1")
        Dim second = NewUnit("A2", "Owner2", "Tenant2")
        Dim kind As Integer = Database.Insert("INSERT INTO CostKind (Title, CostTypeID) VALUES ('Elevator', 1)")
        ' The kind's division row for group 1 sets ByUnitCountForAllUnit to 100 and leaves the
        ' other methods unset.
        Database.Insert("INSERT INTO ExpenseTypeDivisionMethod (CostKindID, GroupID, ByUnitCountForAllUnit) VALUES (?, 1, 100)", kind)
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, CostDate) VALUES (?, 1, 900, '1402/05/10')", kind)
        Using report As New rptHazinehSahmeVahedha()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/05/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/05/31"
            Find(report, "btnCalc").PerformClick()
            ' The 900 cost is split over the two units, 450 each. A1's share goes to its owner,
            ' while A2's share goes to its tenant rather than its owner.
            Assert.Equal({first.Unit & "|" & first.Owner & "|450", second.Unit & "|" & second.Tenant & "|450"}, Rows(Find(report, "grdResult"), "UnitId", "PersonId", "PersonAmount"))
        End Using
    End Sub

    <Fact>
    Public Sub TheLogListsTheChangesOfThePeriod()
        ' Only the log row dated in 1402 falls inside the chosen period. The 1401 row must be left
        ' out.
        Database.Insert("INSERT INTO Logs (Section, Action, ActionDate, UserID, Description) VALUES (1, 1, '1402/05/01', 1, 'Changed1')")
        Database.Insert("INSERT INTO Logs (Section, Action, ActionDate, UserID, Description) VALUES (1, 1, '1401/05/01', 1, 'Changed0')")
        Using report As New rptLogs()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "btnList").PerformClick()
            Assert.Equal({"Changed1"}, Rows(Find(report, "grdResult"), "توضیحات"))
        End Using
    End Sub

    <Fact>
    Public Sub TheGoodDealersAreTheOwnersWhoPaidOnTime()
        Dim good = NewUnit("A1", "Owner1")
        Dim late = NewUnit("A2", "Owner2")
        ' A1's due of 1402/05/01 was paid in full on 1402/05/03, two days later. A2's due is
        ' unpaid.
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, Paid, PaidDate, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, 700, 1, '1402/05/03', ?, ?, 1, 1)", good.Unit, good.Owner)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, PaidAmount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, 0, ?, ?, 1, 1)", late.Unit, late.Owner)
        Using report As New rptGoodDealers()
            report.Show()
            ' The default start date here is the earliest due date itself, 1402/05/01, and not the
            ' start of its year.
            Assert.Equal("1402/05/01", Find(report, "PersianDatePickerFromDate").PersianText.Text)
            Find(report, "PersianDatePickerFromDate").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePickerEndDate").PersianText.Text = "1402/12/29"
            Find(report, "cmbUnits").EditValue = 1
            ' Payments made within 10 days of the due date count as on time.
            Find(report, "spnedtGoodDeallerToDay").EditValue = 10
            Find(report, "btnCreateReport").PerformClick()
            ' Only A1's owner qualifies, with one on-time payment, and the unpaid A2 is left out.
            Assert.Equal({"A1|Owner1|1"}, Rows(Find(report, "grdResult"), "UnitNumber", "HandInPerson", "PaymentNo"))
        End Using
    End Sub

    <Fact>
    Public Sub TheFinancialBalanceSumsItsLinesToTheBalanceAndPrints()
        NewAccount()
        ' An income handed out to the members joins their credit, as the receipt's 500 did.
        Dim share As New DALAccess.EntityClasses.RecMoneyEntity With {.RecDate = "1402/04/01", .PayerId = 1, .PayKind = "شارژ", .Amount = 300}
        ' An income of 300 is handed out to person 1 against a cost of 300 dated 1402/04/01 in
        ' group 1. The last two arguments are 0 and 1.
        Dues.DispenseIncome(New ArrayList From {share}, New ArrayList From {Persons.GetPerson(1, A.l.Connection.ConnectionString)},
                            New DALAccess.EntityClasses.CostEntity With {.Amount = 300, .MoneyT = 300, .GroupId = 1, .CostDate = "1402/04/01"}, 0, 1, A.l.Connection.ConnectionString)
        Using report As New rptTarazMali()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/01/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "btnCalc").PerformClick()
            Dim lines As DataTable = Find(report, "grdResult").DataSource
            ' The balance lines add up to the account's closing amount: 1000 + 500 − 200 = 1300.
            Assert.Equal(1300.0, lines.Rows.Cast(Of DataRow).Sum(Function(line) CDbl(line("ColRemained"))))
            Assert.Equal("1,300", Find(report, "txtStockRemained").Text)
            ' The extra paid amount is 800, the 500 receipt plus the 300 income handed out.
            Assert.Equal("800", Find(report, "txtExtraPaid").Text)
            ' The preview must show the account's initial 1000.
            Assert.Contains("1000", Previewed(Sub() Find(report, "DropDownButtonPrint").PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub TheChequesInHandListsTheChequeTheBalanceCounts()
        ' This account starts at 0, so the 400 cheque is the only thing that moves it.
        Dim account As Integer = Database.Insert("INSERT INTO Accounts (Name, Enabled, InitialAmount) VALUES ('Bank1', 1, 0)")
        ' Received before the period and dated after it: still in hand when the period closes.
        Dim cheque As Integer = Database.Insert("INSERT INTO ReceivedCheques (Number, ChequeDate, Amount) VALUES ('C1', '1403/06/01', 400)")
        ' The receipt is dated 1402/01/15, before the period starts on 1402/02/01. The cheque is
        ' dated 1403/06/01, after the period ends on 1402/12/29, so the cheque is still in hand
        ' when the period closes.
        Database.Insert("INSERT INTO RecMoney (RecDate, Amount, PayerID, ResidNo, AccountID, ChequeID) VALUES ('1402/01/15', 400, 1, 1, ?, ?)", account, cheque)
        Using report As New rptTarazMali()
            report.Show()
            Find(report, "PersianDatePicker1").PersianText.Text = "1402/02/01"
            Find(report, "PersianDatePicker2").PersianText.Text = "1402/12/29"
            Find(report, "btnCalc").PerformClick()
            ' The cheques-in-hand field shows the cheque's 400.
            Assert.Equal("400", Find(report, "txtRecCheques").Text)
            Dim listed As String() = Nothing
            ' Pressing the field's first button opens a window listing the cheques. The handler
            ' reads that window's grid before closing it.
            Dialogs.Answer(Sub() PressButton(Find(report, "txtRecCheques"), 0), Sub(window)
                                                                                     listed = Rows(Find(window, "grdReceivedCheques"), "ChequeNumber")
                                                                                     window.Close()
                                                                                 End Sub)
            Assert.Equal({"C1"}, listed)
        End Using
    End Sub

    <Fact>
    Public Sub TheUnknownPaymentsOpenTheReceiptsWhileNoUnknownPayerIsSet()
        ' The setting row named A.i.hh(4543) is removed, so no such setting is left for the report
        ' to read.
        Database.Scalar("DELETE FROM Settings WHERE Variable = ?", A.i.hh(4543))
        Using report As New rptTarazMali()
            report.Show()
            Dim opened As New List(Of String)
            ' Each window the button opens is recorded by name and then dismissed with Cancel.
            Dialogs.Answer(Sub() PressButton(Find(report, "txtUnknownPayments"), 0), Sub(window)
                                                                                         opened.Add(window.Name)
                                                                                         window.DialogResult = DialogResult.Cancel
                                                                                     End Sub)
            ' Exactly one window must open, the receipts history form.
            Assert.Equal({"rptSavabeghDaryaft"}, opened)
        End Using
    End Sub

    <Fact>
    Public Sub TheDebtorsAreThoseWhoseDuesAreMoreThanTheirCredit()
        Dim debtor = NewUnit("A1", "Owner1")
        Dim covered = NewUnit("A2", "Owner2")
        ' Database.Insert is used here to run updates. Owner1 gets 200 of credit and Owner2 gets
        ' 500.
        Database.Insert("UPDATE Persons SET Credit = 200 WHERE ID = ?", debtor.Owner)
        Database.Insert("UPDATE Persons SET Credit = 500 WHERE ID = ?", covered.Owner)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 700, ?, ?, 1, 1)", debtor.Unit, debtor.Owner)
        Database.Insert("INSERT INTO Dues (DuesDate, Amount, UnitIDNew, PersonID, DuesKindID, GroupID) VALUES ('1402/05/01', 300, ?, ?, 1, 1)", covered.Unit, covered.Owner)
        Using report As New rptBedehkaran()
            report.Show()
            ' Owner1 owes 700 against a credit of 200, which leaves 500. Owner2's credit of 500
            ' covers the 300 due, so Owner2 is not a debtor.
            Assert.Equal({"Owner1|700|500"}, Rows(Find(report, "grdResult"), "Col4", "Col7", "Col6"))
        End Using
    End Sub

    <Fact>
    Public Sub TheCreditorsAreOwedWhatTheirCostsAskBeyondWhatWasPaid()
        ' A contractor with no credit, and a member with 300 of credit.
        Dim contractor As Integer = Database.Insert("INSERT INTO Persons (Name) VALUES ('Contractor1')")
        Database.Insert("INSERT INTO Persons (Name, Credit) VALUES ('Member1', 300)")
        ' The first cost is 900 with 400 paid, which leaves the contractor owed 500.
        Database.Insert("INSERT INTO Cost (CostKindID, GroupID, Amount, MoneyT, CostDate, Contractor) VALUES (1, 1, 900, 400, '1402/02/01', ?)", contractor)
        ' A cost paid in full and then discounted leaves its overpaid 100 as his due, not less owed him.
        Dim paid As New CostsAndPayments With {.CostKindId = 1, .Amount = 300, .CostDate = "1402/03/01", .GroupID = 1, .Contractor = contractor, .PaidAmount = 300, .PaidDate = "1402/03/01"}
        ' The discount of 100 is set on what AddExpensePayment returns, after the payment record
        ' has been added.
        CostsAndPayments.SetDiscount(paid.AddExpensePayment(1, A.l.Connection.ConnectionString), 100, 1, A.l.Connection.ConnectionString)
        Using report As New rptBestankaran()
            report.Show()
            Find(report, "chkOnlyContractors").Checked = False
            ' With the filter off, both the contractor's 500 and the member's credit of 300 are
            ' listed.
            Assert.Equal({"Contractor1|500", "Member1|300"}, Rows(Find(report, "grdResult"), "Name", "Kasti"))
            Find(report, "chkOnlyContractors").Checked = True
            ' With the filter on, only the contractor remains.
            Assert.Equal({"Contractor1|500"}, Rows(Find(report, "grdResult"), "Name", "Kasti"))
        End Using
    End Sub

End Class
