Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The report queries on a fresh database holding one building's year: account 1 starts with 1000;
''' unit 1 has owner A and tenant B, unit 2 owner C. B owes a paid current due (500), an unpaid
''' current one (500, month 2) and a development one (300) and paid 700 on 1402/01/05, of which 200
''' stayed his credit; C owes another due (200) and paid 200 by a cheque not yet cashed; contractor D
''' was paid 300 of a 400 cost.
''' </summary>
Public Class ReportingTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test runs on its own freshly
    ''' filled database, which Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly Db As New TestDatabase()

    Public Sub New()
        ' The single ? placeholder, in kind 1's row, is bound to BaseDuesType.Jari, so both 500
        ' dues of kind 1 are of the current type, while kinds 2 and 3 get types 2 and 3. INSERT OR
        ' REPLACE overwrites any DuesKind row already holding ids 1 to 3. Receipt 1 (700) settles
        ' due 1 through RecMoneyDetails with 200 left over. Receipt 2 (200) is tied to cheque 1,
        ' dated 1402/04/01, with no RecAmountDate set.
        Db.Insert("INSERT INTO Accounts (ID, Name, Enabled, InitialAmount) VALUES (1, 'صندوق', 1, 1000);
            INSERT INTO Persons (ID, Name, Credit) VALUES (2, 'A', 0), (3, 'B', 200), (4, 'C', 200), (5, 'D', 0);
            INSERT INTO Unit (Id, UnitName, GroupID, IsEmpty) VALUES (1, '1', 1, 0), (2, '2', 1, 0);
            INSERT INTO PersonUnit (PersonID, UnitIDNew, IsOwner, Active) VALUES (2, 1, 1, 1), (3, 1, 0, 1), (4, 2, 1, 1);
            INSERT OR REPLACE INTO DuesKind (Id, Title, DuesTypeID) VALUES (1, 'شارژ', ?), (2, 'عمرانی', 2), (3, 'آب', 3);
            INSERT INTO Dues (Id, DuesDate, Amount, PaidAmount, Paid, PaidDate, PersonID, UnitIDNew, DuesKindID) VALUES
                (1, '1402/01/01', 500, 500, 1, '1402/01/05', 3, 1, 1), (2, '1402/02/01', 500, 0, 0, NULL, 3, 1, 1),
                (3, '1402/01/15', 300, 0, 0, NULL, 3, 1, 2), (4, '1402/01/10', 200, 0, 0, NULL, 4, 2, 3);
            INSERT INTO RecMoney (ID, RecDate, Amount, PayerID, ResidNo, AccountID, ChequeID) VALUES (1, '1402/01/05', 700, 3, 1, 1, NULL), (2, '1402/03/01', 200, 4, 2, 1, 1);
            INSERT INTO RecMoneyDetails (RecMoneyID, DuesID, PartialAmount, PayDate) VALUES (1, 1, 500, '1402/01/05');
            INSERT INTO ReceivedCheques (ID, ChequeDate, Amount, RecID_) VALUES (1, '1402/04/01', 200, 2);
            INSERT INTO CostKind (Id, Title) VALUES (1, 'نظافت');
            INSERT INTO Cost (id, CostKindID, Amount, CostDate, Contractor, MoneyT, GroupID) VALUES (1, 1, 400, '1402/01/20', 5, 300, 1);
            INSERT INTO ExpensePaymentHistory (CostID, PayDate, Amount, AccountID) VALUES (1, '1402/01/20', 300, 1);", CInt(BaseDuesType.Jari))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the balance report from fromDate to the year's last day on this database. The titles
    ''' give the report's generated lines fixed English captions, so tests can find them with
    ''' Select, as the 'extra' line below.
    ''' </summary>
    Private Function Balance(ByVal fromDate As String, ByVal byChequeDate As Boolean) As DataSet
        Dim titles As New Reporting.AmountTypeText With {.BalanceBefore = "before", .ExtraPaid = "extra", .ReceivedAllAmount = "received", .UnknownPayments = "unknown", .ExtraDeposite = "deposit"}
        Return Reporting.FinancialBalanceReport(titles, ChequeStatus.Issued, byChequeDate, fromDate, "1402/12/29", False, Db.ConnectionString, GroupByType.Expenses, GroupByType.Dues, 0, 0, True, False, False)
    End Function

    <Fact>
    Public Sub BalanceLinesAddUpFromTheStockBeforeToTheStockAfter()
        ' From 1402/01/10 the stock before is 1000 + 700 (the 1402/01/05 receipt) = 1700. In is
        ' the 200 cheque receipt recorded on 1402/03/01, and out is the 300 paid on 1402/01/20,
        ' leaving 1700 + 200 − 300 = 1600. Table 1's lines and account 1's row in table 2 must add
        ' up to that same 1600.
        Dim report As DataSet = Balance("1402/01/10", False)
        Dim sums As DataRow = report.Tables(0).Rows(0)
        Assert.Equal(1700.0, sums(Reporting.SummaryColumns.StockBefore))
        Assert.Equal(200.0, sums(Reporting.SummaryColumns.AllInAmount))
        Assert.Equal(300.0, sums(Reporting.SummaryColumns.AllOutAmount))
        Assert.Equal(1600.0, sums(Reporting.SummaryColumns.StockRemain))
        Assert.Equal(1600.0, report.Tables(1).Compute("SUM(ColRemained)", ""))
        Assert.Equal(200.0, sums(Reporting.SummaryColumns.RecCheques))
        ' Obligations remained is the unpaid dues 500 + 300 + 200 = 1000, and extra paid is the
        ' 200 credit held by each of B and C.
        Assert.Equal(0.0, sums(Reporting.SummaryColumns.ObligationsBefore))
        Assert.Equal(1000.0, sums(Reporting.SummaryColumns.ObligationsRemained))
        Assert.Equal(400.0, sums(Reporting.SummaryColumns.ExtraPaid))
        Assert.Equal(1600.0, report.Tables(2).Rows(0)("ColRemained"))

        ' With no start date every movement falls in range: the 700 and 200 receipts split into
        ' 500 for the paid current due and 400 of credit, and the 300 payment goes out under the
        ' cost kind's title.
        Dim fromStart As DataTable = Balance("", False).Tables(1)
        Assert.Equal(500.0, fromStart.Select("ColWithoutPayment = 'شارژ'").Single()("ColInAmount"))
        Assert.Equal(400.0, fromStart.Select("ColWithoutPayment = 'extra'").Single()("ColInAmount"))
        Assert.Equal(300.0, fromStart.Select("ColWithoutReceive = 'نظافت'").Single()("ColOutAmount"))
    End Sub

    <Fact>
    Public Sub AChequeNotCashedCountsOnlyByItsRecordedDay()
        ' Counted by recorded day, the receipt of 1402/03/01 is inside the range. Counted by
        ' cheque, it is left out while RecAmountDate is empty, and it returns once RecAmountDate
        ' is set to 1402/04/03, also inside the range.
        Assert.Equal(200.0, Balance("1402/01/10", False).Tables(0).Rows(0)(Reporting.SummaryColumns.AllInAmount))
        Assert.Equal(0.0, Balance("1402/01/10", True).Tables(0).Rows(0)(Reporting.SummaryColumns.AllInAmount))
        Db.Insert("UPDATE ReceivedCheques SET RecAmountDate = '1402/04/03'")
        Assert.Equal(200.0, Balance("1402/01/10", True).Tables(0).Rows(0)(Reporting.SummaryColumns.AllInAmount))
    End Sub

    <Fact>
    Public Sub DebtorsOweMoreThanTheirCreditAndCreditorsAreOwed()
        ' B is the only debtor: he owes 500 + 300 = 800 (Col7), or 600 after his 200 credit
        ' (Col6). C's 200 due is matched by his 200 credit, so he is not listed.
        Dim debtor As DataRow = Reporting.DebtorReport("", "", "0", Db.ConnectionString, True).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(3, debtor("Col10"))
        Assert.Equal(800.0, debtor("Col7"))
        Assert.Equal(600.0, debtor("Col6"))
        Assert.Contains("1402/02/01", CStr(debtor("Col13")))

        ' B and C are creditors by their 200 credits, and D by the 100 still owed on his cost.
        ' With the fourth argument True only D comes back, his Kasti being 400 − 300 = 100 over
        ' his one cost.
        Dim creditors As DataTable = Reporting.CreditorReport(Short.MinValue, 0, True, False, 0, Db.ConnectionString)
        Assert.Equal({"B", "C", "D"}, creditors.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row("Name"))).OrderBy(Function(name) name).ToArray())
        Dim contractor As DataRow = Reporting.CreditorReport(Short.MinValue, 0, True, True, 0, Db.ConnectionString).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(100.0, contractor("Kasti"))
        Assert.Equal(1, contractor("Orders"))
    End Sub

    <Fact>
    Public Sub UnitsAreDebtorSettledOrCreditorWithTheirDebtByDuesType()
        Dim none As New List(Of Integer)
        ' By 1402/02/15 unit 1 owes due 2 (500, month 2) and the 300 development due, and ToPay is
        ' their 800 less B's 200 credit. Unit 2's 200 due, set against C's 200 credit, places it
        ' under status 2 instead.
        Dim debtor As DataRow = Reporting.UnitsDebitReport(CType(1, UnitStatus), 0, "", "1402/02/15", -1, -1, -1, 0, Double.MaxValue, "", False, False, none, none, False, Db.ConnectionString).Rows.Cast(Of DataRow)().Single()
        Assert.Equal("1", debtor("UnitNumber"))
        Assert.Equal(500.0, debtor("MonthDebit"))
        Assert.Equal(0.0, debtor("JariDebit"))
        Assert.Equal(300.0, debtor("OmraniDebit"))
        Assert.Equal(600.0, debtor("ToPay"))
        Assert.Equal("2", Reporting.UnitsDebitReport(CType(2, UnitStatus), 0, "", "1402/02/15", -1, -1, -1, 0, Double.MaxValue, "", False, False, none, none, False, Db.ConnectionString).Rows(0)("UnitNumber"))
        Assert.Equal(0, Reporting.UnitsDebitReport(CType(1, UnitStatus), 0, "", "1402/02/15", 20, -1, -1, 0, Double.MaxValue, "", False, False, none, none, False, Db.ConnectionString).Rows.Count)
    End Sub

    <Fact>
    Public Sub MessagingGivesEachPersonHisUnpaidDuesByType()
        Dim none As New List(Of Integer)
        ' B is the only tenant. His 800 unpaid dues split into 500 current and 300 development,
        ' and his list of current dues carries the unpaid due's date.
        Dim tenant As UnitInfoforReport = Reporting.GetPersonUnitInfoforMessaging(UnitStatus.All, PersonType.Tenant, 0, none, none, Db.ConnectionString, True, "", "", -1, -1, -1, 0, Double.MaxValue, "", "").Single()
        Assert.Equal(3, tenant.PersonID)
        Assert.Equal(800.0, tenant.AllDuesAmount)
        Assert.Equal(500.0, tenant.JariDuesAmount)
        Assert.Equal(300.0, tenant.OmraniDuesAmount)
        Assert.Equal(200.0, tenant.PersonCredit)
        Assert.Contains("1402/02/01", tenant.JariDuesList)
        ' Among the owners only C comes back, A having no dues; his 200 due is of kind 3, counted
        ' as other dues.
        Dim owners As List(Of UnitInfoforReport) = Reporting.GetPersonUnitInfoforMessaging(UnitStatus.All, PersonType.Owner, 0, none, none, Db.ConnectionString, True, "", "", -1, -1, -1, 0, Double.MaxValue, "", "")
        Assert.Equal(200.0, owners.Single().OtherDuesAmount)
    End Sub

    <Fact>
    Public Sub StatementAndTransactionsCarryTheirBalanceFromTheOpening()
        ' B's statement from 1402/01/10 opens at 700 paid − 500 charged = 200. The 300 due of
        ' 1402/01/15 and the 500 due of 1402/02/01 then bring it to 200 − 800 = −600 on its last
        ' row.
        Dim statement As DataTable = Reporting.PersonFinancialReport("", "", "", "", "", "", "", "", "1402/01/10", "1402/12/29", ChequeStatus.Unknown, 3, "", "", Db.ConnectionString,
                                                                     "", "", "", "", "", True, "", "before", True, False)
        Assert.Equal(200.0, statement.Rows(0)("مانده"))
        Assert.Equal(-600.0, statement.Rows(statement.Rows.Count - 1)("مانده"))

        ' Account 1 from 1402/01/10 opens at 1700, falls to 1400 with the 300 cost payment on
        ' 1402/01/20, and rises to 1600 with the 200 receipt of 1402/03/01, in date order.
        Dim transactions As DataTable = Reporting.TransactionsReport("", "", "", "", "", "", "", "", False, ChequeStatus.None, "1402/01/10", "1402/12/29", "", "", "", "", Db.ConnectionString, 1,
                                                                     True, "", False, False, True)
        Assert.Equal({1700.0, 1400.0, 1600.0}, transactions.Rows.Cast(Of DataRow)().Select(Function(row) CDbl(row("Mandeh"))).ToArray())
    End Sub

End Class
