Namespace Core.Access

    ''' <summary>
    ''' The report queries: the building's financial balance, the transactions of the accounts, the
    ''' statements and lists of persons (debtors, creditors), the units' debts, dues and residents,
    ''' the members' lists for messages and the costs. An account's money is what its balance counts:
    ''' the receipts into it (RecMoney), the payments of costs out of it (ExpensePaymentHistory), its
    ''' extra transactions and the transfers between accounts. A person's account is his initial
    ''' credit and receipts against the dues he owes (Dues), a due's remainder what is not paid of it.
    ''' </summary>
    Public Class Reporting

        ''' <summary>
        ''' The dues types the debts are split by: current (Jari) dues are of the type the bills
        ''' take as current, development (Omrani) dues of type 2; every other type is "other".
        ''' </summary>
        Private Const JariDuesType As Integer = BaseDuesType.Jari
        Private Const OmraniDuesType As Integer = 2

        ''' <summary>
        ''' A date after every date, for a report without an end date.
        ''' </summary>
        Private Const LastDay As String = "9999/99/99"

        ''' <summary>
        ''' The row titles of the financial balance, as the form names them.
        ''' </summary>
        Public Class AmountTypeText
            Public Property BalanceBefore As String = ""
            Public Property UnknownPayments As String = ""
            Public Property ExtraPaid As String = ""
            Public Property ReceivedAllAmount As String = ""
            Public Property ExtraDeposite As String = ""
        End Class

        ''' <summary>
        ''' The columns of the financial balance's summary, its first table.
        ''' </summary>
        Public NotInheritable Class SummaryColumns
            Public Const AllInAmount As String = "AllInAmount"
            Public Const AllOutAmount As String = "AllOutAmount"
            Public Const UnknownPayments As String = "UnknownPayments"
            Public Const ExtraPaidBefore As String = "ExtraPaidBefore"
            Public Const ExtraPaid As String = "ExtraPaid"
            Public Const ExtraDeposit As String = "ExtraDeposit"
            Public Const RecCheques As String = "RecCheques"
            Public Const IssuedCheques As String = "IssuedCheques"
            Public Const RecSummary As String = "RecSummary"
            Public Const RemainedSummary As String = "RemainedSummary"
            Public Const DiscountsRegistered As String = "DiscountsRegistered"
            Public Const ObligationsBefore As String = "ObligationsBefore"
            Public Const ObligationsRemained As String = "ObligationsRemained"
            Public Const StockBefore As String = "StockBefore"
            Public Const StockRemain As String = "StockRemain"
        End Class

#Region " Reading "

        Private Shared Function NewTable(ByVal name As String, ByVal ParamArray columns() As Object) As DataTable
            Dim table As New DataTable(name)
            For i As Integer = 0 To columns.Length - 1 Step 2
                table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
            Next
            Return table
        End Function

        Private Shared Function Today() As String
            Return PersianTools.GetPersianDate(Now)
        End Function

        ''' <summary>
        ''' Days from the date to the day (or to today), or -1 without a date.
        ''' </summary>
        Private Shared Function DaysSince(ByVal day As String, ByVal atDay As String) As Integer
            If day = "" Then Return -1
            Return PersianTools.GetDaysNumberBetweenTwoDate(day, If(atDay = "", Today(), atDay))
        End Function

#End Region

#Region " Money of the accounts "

        ''' <summary>
        ''' The day a cheque's money counts on: the day it was recorded, the cheque's due date, or the
        ''' day it was cashed.
        ''' </summary>
        Private Enum ChequeBasis
            RecordDate
            DueDate
            CashedDate
        End Enum

        ''' <summary>
        ''' The basis each report form asks for by its cheque-date choice: the cheque's date, or the
        ''' day the money came (cashed, deposited); any other value is the day it was recorded.
        ''' </summary>
        Private Shared Function BasisOf(ByVal status As ChequeStatus) As ChequeBasis
            Select Case status
                Case ChequeStatus.Inbreak, ChequeStatus.ChequeDate, ChequeStatus.ChequeDueDate, ChequeStatus.ChequeWithOutPay, ChequeStatus.Received
                    Return ChequeBasis.DueDate
                Case ChequeStatus.OnlyActualCheques, ChequeStatus.OnlyCashedCheques, ChequeStatus.PayInSlipDate, ChequeStatus.ChequeOrMoneyOrder, ChequeStatus.Issued,
                     ChequeStatus.ChequePayedDate, ChequeStatus.Vosool, ChequeStatus.VusoolShodeh, ChequeStatus.CashedOnly
                    Return ChequeBasis.CashedDate
                Case Else
                    Return ChequeBasis.RecordDate
            End Select
        End Function

        ''' <summary>
        ''' The day money counts on by the basis: its own day, or a cheque's due date, or the day the
        ''' cheque was cashed (Nothing while it is not). A returned cheque moves nothing.
        ''' </summary>
        Private Shared Function DayOf(ByVal recordDay As String, ByVal isCheque As Boolean, ByVal chequeDay As String, ByVal cashedDay As String, ByVal returned As Boolean, ByVal basis As ChequeBasis) As String
            If Not isCheque Then Return recordDay
            If returned Then Return Nothing
            Select Case basis
                Case ChequeBasis.DueDate : Return If(chequeDay <> "", chequeDay, recordDay)
                Case ChequeBasis.CashedDate : Return If(cashedDay <> "", cashedDay, Nothing)
                Case Else : Return recordDay
            End Select
        End Function

        ''' <summary>
        ''' Money in or out of an account: a receipt (R), a payment of a cost (P), an extra deposit or
        ''' withdrawal (X) or one side of a transfer between accounts (T).
        ''' </summary>
        Private Class Movement
            Public Source As String
            Public Id As Integer
            Public AccountId As Integer
            Public RecordDay As String
            Public IsCheque As Boolean
            Public ChequeDay As String = ""
            Public CashedDay As String = ""
            Public Returned As Boolean
            Public Inc As Double
            Public Dec As Double
            Public PersonId As Integer
            Public PersonName As String = ""
            Public Mobile As String = ""
            Public Title As String = ""
            Public Comment As String = ""
            Public TopId As Integer
            Public GroupId As Integer
            Public Kind As String = ""
            Public TypeTitle As String = ""

            Public Function Day(ByVal basis As ChequeBasis) As String
                Return DayOf(RecordDay, IsCheque, ChequeDay, CashedDay, Returned, basis)
            End Function

            ''' <summary>
            ''' A cheque recorded by the day and neither cashed nor returned by then.
            ''' </summary>
            Public Function PendingOn(ByVal atDay As String) As Boolean
                Return IsCheque AndAlso Not Returned AndAlso RecordDay <= atDay AndAlso (CashedDay = "" OrElse CashedDay > atDay)
            End Function
        End Class

        ''' <summary>
        ''' Every movement of money of the accounts, as an account's balance counts them: cancelled
        ''' receipts and money of no account count nowhere.
        ''' </summary>
        Private Shared Function LoadMovements(ByVal connectionString As String) As List(Of Movement)
            Dim movements As New List(Of Movement)
            For Each row As DataRow In Sql.Table(connectionString, "SELECT r.ID, r.ResidNo, r.RecDate, r.AccountID, r.Amount, r.PayerID, p.Name AS PersonName, p.Mobile1, r.Comment, " &
                    "IFNULL(c.ID, 0) AS ChequeRow, c.ChequeDate, c.RecAmountDate, c.ReturnBackDate FROM RecMoney r LEFT JOIN Persons p ON p.ID = r.PayerID " &
                    "LEFT JOIN ReceivedCheques c ON c.ID = r.ChequeID WHERE r.isCancel = 0 AND IFNULL(r.AccountID, 0) <> 0").Rows
                movements.Add(New Movement With {.Source = "R", .Id = DbInteger(row("ID")), .AccountId = DbInteger(row("AccountID")), .RecordDay = DbString(row("RecDate")),
                    .IsCheque = DbInteger(row("ChequeRow")) > 0, .ChequeDay = DbString(row("ChequeDate")), .CashedDay = DbString(row("RecAmountDate")), .Returned = DbString(row("ReturnBackDate")) <> "",
                    .Inc = DbDouble(row("Amount")), .PersonId = DbInteger(row("PayerID")), .PersonName = DbString(row("PersonName")), .Mobile = DbString(row("Mobile1")),
                    .Title = "رسید " & DbString(row("ResidNo")), .Comment = DbString(row("Comment"))})
            Next
            For Each row As DataRow In Sql.Table(connectionString, "SELECT e.ID, e.PayDate, e.AccountID, e.Amount, e.Comment, e.TopID, t.Contractor, p.Name AS PersonName, p.Mobile1, t.GroupID, " &
                    "k.Title AS KindTitle, y.Title AS TypeTitle, IFNULL(c.ID, 0) AS ChequeRow, c.ChequeDate, c.VosoolDate, c.ReturnBackDate FROM ExpensePaymentHistory e LEFT JOIN Cost t ON t.id = e.CostID " &
                    "LEFT JOIN CostKind k ON k.Id = t.CostKindID LEFT JOIN CostType y ON y.Id = k.CostTypeID LEFT JOIN Persons p ON p.ID = t.Contractor " &
                    "LEFT JOIN IssuedCheques c ON c.ID = e.ChequeID WHERE IFNULL(e.AccountID, 0) <> 0").Rows
                movements.Add(New Movement With {.Source = "P", .Id = DbInteger(row("ID")), .AccountId = DbInteger(row("AccountID")), .RecordDay = DbString(row("PayDate")),
                    .IsCheque = DbInteger(row("ChequeRow")) > 0, .ChequeDay = DbString(row("ChequeDate")), .CashedDay = DbString(row("VosoolDate")), .Returned = DbString(row("ReturnBackDate")) <> "",
                    .Dec = DbDouble(row("Amount")), .PersonId = DbInteger(row("Contractor")), .PersonName = DbString(row("PersonName")), .Mobile = DbString(row("Mobile1")),
                    .Title = DbString(row("KindTitle")), .Kind = DbString(row("KindTitle")), .TypeTitle = DbString(row("TypeTitle")), .Comment = DbString(row("Comment")),
                    .TopId = DbInteger(row("TopID")), .GroupId = DbInteger(row("GroupID"))})
            Next
            For Each row As DataRow In Sql.Table(connectionString, "SELECT ID, TransDate, AccountID, DepositAmount, WithdrawAmount, Description FROM ExtraTransaction WHERE IFNULL(AccountID, 0) <> 0").Rows
                Dim deposit As Double = DbDouble(row("DepositAmount"))
                movements.Add(New Movement With {.Source = "X", .Id = DbInteger(row("ID")), .AccountId = DbInteger(row("AccountID")), .RecordDay = DbString(row("TransDate")),
                    .Inc = deposit, .Dec = DbDouble(row("WithdrawAmount")), .Title = If(deposit > 0, "واریز", "برداشت"), .Comment = DbString(row("Description"))})
            Next
            For Each row As DataRow In Sql.Table(connectionString, "SELECT t.ID, t.TransferDate, t.SourceAccountID, t.TargetAccountID, t.Amount, s.Name AS SourceName, g.Name AS TargetName " &
                    "FROM AccountTransfer t LEFT JOIN Accounts s ON s.ID = t.SourceAccountID LEFT JOIN Accounts g ON g.ID = t.TargetAccountID").Rows
                movements.Add(New Movement With {.Source = "T", .Id = DbInteger(row("ID")), .AccountId = DbInteger(row("TargetAccountID")), .RecordDay = DbString(row("TransferDate")),
                    .Inc = DbDouble(row("Amount")), .Title = "انتقال از حساب " & DbString(row("SourceName"))})
                movements.Add(New Movement With {.Source = "T", .Id = DbInteger(row("ID")), .AccountId = DbInteger(row("SourceAccountID")), .RecordDay = DbString(row("TransferDate")),
                    .Dec = DbDouble(row("Amount")), .Title = "انتقال به حساب " & DbString(row("TargetName"))})
            Next
            Return movements
        End Function

        ''' <summary>
        ''' The initial amount of the account, of all accounts for 0.
        ''' </summary>
        Private Shared Function InitialAmount(ByVal connectionString As String, ByVal accountId As Integer) As Double
            Return DbDouble(Sql.Scalar(connectionString, "SELECT SUM(InitialAmount) FROM Accounts WHERE ? = 0 OR ID = ?", accountId, accountId))
        End Function

        ''' <summary>
        ''' A part of a receipt that settled a due.
        ''' </summary>
        Private Class Detail
            Public ReceiptId As Integer
            Public Amount As Double
            Public Day As String
            Public DuesDate As String
            Public Kind As String
            Public TypeTitle As String
            Public PersonName As String
            Public GroupId As Integer
        End Class

        ''' <summary>
        ''' The parts of the receipts standing that settled dues, by receipt.
        ''' </summary>
        Private Shared Function LoadDetails(ByVal connectionString As String) As ILookup(Of Integer, Detail)
            Return Sql.Table(connectionString, "SELECT r.RecMoneyID, r.PartialAmount, IFNULL(r.PayDate, m.RecDate) AS PayDay, d.DuesDate, k.Title AS KindTitle, t.Title AS TypeTitle, " &
                    "p.Name AS PersonName, u.GroupID FROM RecMoneyDetails r JOIN RecMoney m ON m.ID = r.RecMoneyID JOIN Dues d ON d.Id = r.DuesID LEFT JOIN DuesKind k ON k.Id = d.DuesKindID " &
                    "LEFT JOIN DuesType t ON t.Id = k.DuesTypeID LEFT JOIN Persons p ON p.ID = d.PersonID LEFT JOIN Unit u ON u.Id = d.UnitIDNew WHERE r.IsCanceled = 0 AND m.isCancel = 0 " &
                    "ORDER BY r.RecMoneyID, d.DuesDate").Rows.Cast(Of DataRow)().Select(Function(row) New Detail With {.ReceiptId = DbInteger(row("RecMoneyID")), .Amount = DbDouble(row("PartialAmount")),
                    .Day = DbString(row("PayDay")), .DuesDate = DbString(row("DuesDate")), .Kind = DbString(row("KindTitle")), .TypeTitle = DbString(row("TypeTitle")),
                    .PersonName = DbString(row("PersonName")), .GroupId = DbInteger(row("GroupID"))}).ToLookup(Function(detail) detail.ReceiptId)
        End Function

        ''' <summary>
        ''' The dues a receipt settled, as text: "kind date: amount" each.
        ''' </summary>
        Private Shared Function DetailsText(ByVal details As IEnumerable(Of Detail)) As String
            Return String.Join("، ", details.Select(Function(detail) String.Format("{0} {1}: {2:N0}", detail.Kind, detail.DuesDate, detail.Amount)))
        End Function

#End Region

#Region " Transactions "

        ''' <summary>
        ''' The transactions of the account (of all accounts for 0) from the date to the date, with
        ''' the balance after each (Mandeh); the first row is the balance before them. The captions
        ''' the forms pass do not name the columns: those are the ones the grids read (Date, Title,
        ''' Comment, Payer, Kind, AccountDescription (the account's id), Inc, Dec, Mandeh). Transfers
        ''' between accounts come with withInternalTransactions; payments made together (one TopID)
        ''' make one row with mergeTopIds; detailed gives each receipt the dues it settled.
        ''' </summary>
        Public Shared Function TransactionsReport(ByVal tableName As String, ByVal dateCaption As String, ByVal accountCaption As String, ByVal descriptionCaption As String,
                                                  ByVal incomeCaption As String, ByVal expenseCaption As String, ByVal commentCaption As String, ByVal kindCaption As String,
                                                  ByVal onlyCheques As Boolean, ByVal chequeStatus As ChequeStatus, ByVal fromDate As String, ByVal toDate As String,
                                                  ByVal openingCaption As String, ByVal chequeAccountCaption As String, ByVal chequeStatusCaption As String, ByVal chequeCaption As String,
                                                  ByVal connectionString As String, ByVal accountId As Integer, ByVal withInternalTransactions As Boolean, ByVal payerCaption As String,
                                                  ByVal withPayerDetails As Boolean, ByVal detailed As Boolean, ByVal mergeTopIds As Boolean) As DataTable
            Dim basis As ChequeBasis = BasisOf(chequeStatus)
            Dim lastOne As String = If(toDate = "", LastDay, toDate)
            Dim movements As List(Of Movement) = LoadMovements(connectionString).Where(Function(m) (accountId = 0 OrElse m.AccountId = accountId) AndAlso
                (withInternalTransactions OrElse m.Source <> "T") AndAlso m.Day(basis) IsNot Nothing AndAlso m.Day(basis) <= lastOne).
                OrderBy(Function(m) m.Day(basis)).ThenBy(Function(m) m.Source).ThenBy(Function(m) m.Id).ToList()
            Dim balance As Double = InitialAmount(connectionString, accountId) + movements.Where(Function(m) m.Day(basis) < fromDate).Sum(Function(m) m.Inc - m.Dec)
            Dim details As ILookup(Of Integer, Detail) = If(detailed, LoadDetails(connectionString), Nothing)

            Dim result As DataTable = NewTable(tableName, "Date", GetType(String), "Title", GetType(String), "Comment", GetType(String), "Payer", GetType(String), "Kind", GetType(String),
                                               "AccountDescription", GetType(Integer), "Inc", GetType(Double), "Dec", GetType(Double), "Mandeh", GetType(Double))
            result.Rows.Add(fromDate, "مانده از قبل", "", "", "", If(accountId = 0, CObj(DBNull.Value), accountId), DBNull.Value, DBNull.Value, balance)
            Dim listed = movements.Where(Function(m) m.Day(basis) >= fromDate AndAlso (Not onlyCheques OrElse m.IsCheque))
            For Each line In listed.GroupBy(Function(m) If(mergeTopIds AndAlso m.Source = "P" AndAlso m.TopId > 0, "P" & m.TopId, m.Source & m.Id) & "/" & m.AccountId)
                Dim first As Movement = line.First()
                Dim comment As String = If(detailed AndAlso first.Source = "R" AndAlso details(first.Id).Any(), DetailsText(details(first.Id)),
                                           String.Join("، ", line.Select(Function(m) m.Comment).Where(Function(text) text <> "").Distinct()))
                balance += line.Sum(Function(m) m.Inc - m.Dec)
                result.Rows.Add(first.Day(basis), String.Join("، ", line.Select(Function(m) m.Title).Distinct()), comment,
                                If(withPayerDetails AndAlso first.Mobile <> "", first.PersonName & " " & first.Mobile, first.PersonName), first.Source, first.AccountId,
                                line.Sum(Function(m) m.Inc), line.Sum(Function(m) m.Dec), balance)
            Next
            Return result
        End Function

#End Region

#Region " Financial balance "

        ''' <summary>
        ''' A sum the balance shows on a line: who it is of, its kind and the kind's type.
        ''' </summary>
        Private Class Part
            Public Person As String = ""
            Public Kind As String = ""
            Public TypeTitle As String = ""
            Public Amount As Double
        End Class

        ''' <summary>
        ''' Adds the parts as lines of the balance, grouped by person, kind, or both; without
        ''' grouping in one line of the given title, or one line each when none is given.
        ''' </summary>
        Private Shared Sub AddLines(ByVal table As DataTable, ByVal parts As List(Of Part), ByVal groupBy As GroupByType, ByVal printType As Boolean, ByVal oneTitle As String, ByVal income As Boolean)
            Dim titles As List(Of String) = parts.Select(Function(part, i)
                                                             Dim kind As String = If(printType AndAlso part.TypeTitle <> "", part.TypeTitle & " - ", "") & part.Kind
                                                             Select Case groupBy
                                                                 Case GroupByType.Individual : Return part.Person
                                                                 Case GroupByType.Dues, GroupByType.Expenses : Return kind
                                                                 Case GroupByType.Individual_Dues, GroupByType.Individual_Expenses : Return part.Person & " - " & kind
                                                                 Case Else : Return If(oneTitle, kind & ChrW(0) & i)
                                                             End Select
                                                         End Function).ToList()
            For Each line In parts.Select(Function(part, i) New With {.Title = titles(i), .Amount = part.Amount}).GroupBy(Function(part) part.Title)
                AddLine(table, line.Key.Split(ChrW(0))(0), line.Sum(Function(part) part.Amount), income)
            Next
        End Sub

        Private Shared Sub AddLine(ByVal table As DataTable, ByVal title As String, ByVal amount As Double, ByVal income As Boolean)
            If income Then
                table.Rows.Add(title, amount, DBNull.Value, DBNull.Value, amount)
            Else
                table.Rows.Add(DBNull.Value, DBNull.Value, title, amount, -amount)
            End If
        End Sub

        ''' <summary>
        ''' What the persons' credit came to on the day (before it when before is set): their
        ''' initial credits and receipts less what their receipts settled of dues.
        ''' </summary>
        Private Shared Function CreditsOn(ByVal connectionString As String, ByVal day As String, ByVal before As Boolean) As Double
            Dim upTo As String = If(before, " < ?", " <= ?")
            Return DbDouble(Sql.Scalar(connectionString, "SELECT (SELECT IFNULL(SUM(InitialCredit), 0) FROM Persons) + (SELECT IFNULL(SUM(Amount), 0) FROM RecMoney WHERE isCancel = 0 AND PayerID > 0 AND RecDate" & upTo & ") " &
                "- (SELECT IFNULL(SUM(r.PartialAmount), 0) FROM RecMoneyDetails r JOIN RecMoney m ON m.ID = r.RecMoneyID JOIN Dues d ON d.Id = r.DuesID WHERE r.IsCanceled = 0 AND m.isCancel = 0 AND m.PayerID > 0 AND IFNULL(r.PayDate, m.RecDate)" & upTo & ")", day, day))
        End Function

        ''' <summary>
        ''' What the persons owed on the day (before it when before is set) on their dues then, of
        ''' the group's units (every unit for 0).
        ''' </summary>
        Private Shared Function ObligationsOn(ByVal connectionString As String, ByVal day As String, ByVal before As Boolean, ByVal groupId As Integer) As Double
            Dim upTo As String = If(before, " < ?", " <= ?")
            Const OfGroup As String = " AND (? = 0 OR d.UnitIDNew IN (SELECT Id FROM Unit WHERE GroupID = ?))"
            Return DbDouble(Sql.Scalar(connectionString, "SELECT (SELECT IFNULL(SUM(d.Amount), 0) FROM Dues d WHERE d.PersonID > 0 AND d.DuesDate" & upTo & OfGroup & ") " &
                "- (SELECT IFNULL(SUM(r.PartialAmount), 0) FROM RecMoneyDetails r JOIN RecMoney m ON m.ID = r.RecMoneyID JOIN Dues d ON d.Id = r.DuesID WHERE r.IsCanceled = 0 AND m.isCancel = 0 " &
                "AND d.PersonID > 0 AND d.DuesDate" & upTo & " AND IFNULL(r.PayDate, m.RecDate)" & upTo & OfGroup & ")", day, groupId, groupId, day, day, groupId, groupId))
        End Function

        ''' <summary>
        ''' The financial balance (taraz) from the date to the date: of the group's units by their
        ''' dues and costs (groupId above 0), or of the account (accountId above 0) or all accounts.
        ''' Table 0 is one row of the SummaryColumns; table 1 the lines, the balance before and what
        ''' came in (by person, dues kind or both, as duesGroupBy) beside what went out (as
        ''' expensesGroupBy), each line's ColRemained what it adds, so that they sum to the balance
        ''' after; table 2 the accounts, with withAccountsInfo each account's balance before, in, out
        ''' and after. With byChequeDate, cheques count by the basis chequeDateType names.
        ''' </summary>
        Public Shared Function FinancialBalanceReport(ByVal titles As AmountTypeText, ByVal chequeDateType As ChequeStatus, ByVal byChequeDate As Boolean, ByVal fromDate As String, ByVal toDate As String,
                                                      ByVal singleAccount As Boolean, ByVal connectionString As String, ByVal expensesGroupBy As GroupByType, ByVal duesGroupBy As GroupByType,
                                                      ByVal groupId As Integer, ByVal accountId As Integer, ByVal withAccountsInfo As Boolean, ByVal withDisabledAccounts As Boolean,
                                                      ByVal printTypeInTitles As Boolean) As DataSet
            Dim basis As ChequeBasis = If(byChequeDate, BasisOf(chequeDateType), ChequeBasis.RecordDate)
            Dim lastOne As String = If(toDate = "", LastDay, toDate)
            Dim inPeriod = Function(day As String) day IsNot Nothing AndAlso day >= fromDate AndAlso day <= lastOne
            Dim movements As List(Of Movement) = LoadMovements(connectionString)
            Dim details As ILookup(Of Integer, Detail) = LoadDetails(connectionString)
            Dim incomes As New List(Of Part), costs As New List(Of Part)
            Dim summary As DataTable = NewTable("Summary")
            For Each column As Reflection.FieldInfo In GetType(SummaryColumns).GetFields()
                summary.Columns.Add(CStr(column.GetValue(Nothing)), GetType(Double)).DefaultValue = 0.0
            Next
            Dim sums As DataRow = summary.NewRow()
            summary.Rows.Add(sums)
            Dim lines As DataTable = NewTable("Balance", "ColWithoutPayment", GetType(String), "ColInAmount", GetType(Double), "ColWithoutReceive", GetType(String), "ColOutAmount", GetType(Double), "ColRemained", GetType(Double))
            Dim before As Double

            If groupId > 0 Then
                Dim parts As List(Of Detail) = details.SelectMany(Function(receipt) receipt).Where(Function(detail) detail.GroupId = groupId).ToList()
                Dim paid As List(Of Movement) = movements.Where(Function(m) m.Source = "P" AndAlso m.GroupId = groupId AndAlso m.Day(basis) IsNot Nothing).ToList()
                before = parts.Where(Function(detail) detail.Day < fromDate).Sum(Function(detail) detail.Amount) - paid.Where(Function(m) m.Day(basis) < fromDate).Sum(Function(m) m.Dec)
                incomes.AddRange(parts.Where(Function(detail) inPeriod(detail.Day)).Select(Function(detail) New Part With {.Person = detail.PersonName, .Kind = detail.Kind, .TypeTitle = detail.TypeTitle, .Amount = detail.Amount}))
                costs.AddRange(paid.Where(Function(m) inPeriod(m.Day(basis))).Select(Function(m) New Part With {.Person = m.PersonName, .Kind = m.Kind, .TypeTitle = m.TypeTitle, .Amount = m.Dec}))
                sums(SummaryColumns.RecSummary) = incomes.Sum(Function(part) part.Amount)
            Else
                Dim ofScope As List(Of Movement) = movements.Where(Function(m) (accountId = 0 OrElse m.AccountId = accountId) AndAlso m.Day(basis) IsNot Nothing).ToList()
                before = InitialAmount(connectionString, accountId) + ofScope.Where(Function(m) m.Day(basis) < fromDate).Sum(Function(m) m.Inc - m.Dec)
                Dim period As List(Of Movement) = ofScope.Where(Function(m) inPeriod(m.Day(basis))).ToList()
                For Each receipt As Movement In period.Where(Function(m) m.Source = "R" AndAlso m.PersonId > 0)
                    Dim settled As Double = 0
                    For Each detail As Detail In details(receipt.Id)
                        incomes.Add(New Part With {.Person = receipt.PersonName, .Kind = detail.Kind, .TypeTitle = detail.TypeTitle, .Amount = detail.Amount})
                        settled += detail.Amount
                    Next
                    If receipt.Inc <> settled Then incomes.Add(New Part With {.Person = receipt.PersonName, .Kind = titles.ExtraPaid, .Amount = receipt.Inc - settled})
                Next
                costs.AddRange(period.Where(Function(m) m.Source = "P").Select(Function(m) New Part With {.Person = m.PersonName, .Kind = m.Kind, .TypeTitle = m.TypeTitle, .Amount = m.Dec}))
                sums(SummaryColumns.RecSummary) = incomes.Sum(Function(part) part.Amount)
                sums(SummaryColumns.UnknownPayments) = period.Where(Function(m) m.Source = "R" AndAlso m.PersonId <= 0).Sum(Function(m) m.Inc)
                sums(SummaryColumns.ExtraDeposit) = period.Where(Function(m) m.Source = "X").Sum(Function(m) m.Inc)
                sums(SummaryColumns.RecCheques) = ofScope.Where(Function(m) m.Source = "R" AndAlso m.PendingOn(lastOne)).Sum(Function(m) m.Inc)
                sums(SummaryColumns.IssuedCheques) = ofScope.Where(Function(m) m.Source = "P" AndAlso m.PendingOn(lastOne)).Sum(Function(m) m.Dec)
                sums(SummaryColumns.ExtraPaidBefore) = CreditsOn(connectionString, fromDate, True)
                sums(SummaryColumns.ExtraPaid) = CreditsOn(connectionString, lastOne, False)
                If sums(SummaryColumns.UnknownPayments) > 0 Then incomes.Add(New Part With {.Kind = titles.UnknownPayments, .Amount = sums(SummaryColumns.UnknownPayments)})
                If sums(SummaryColumns.ExtraDeposit) > 0 Then incomes.Add(New Part With {.Kind = titles.ExtraDeposite, .Amount = sums(SummaryColumns.ExtraDeposit)})
                costs.AddRange(period.Where(Function(m) m.Source = "X" AndAlso m.Dec > 0).Select(Function(m) New Part With {.Kind = m.Title, .Amount = m.Dec}))
                For Each m As Movement In period.Where(Function(one) singleAccount AndAlso one.Source = "T")
                    If m.Inc > 0 Then incomes.Add(New Part With {.Kind = m.Title, .Amount = m.Inc}) Else costs.Add(New Part With {.Kind = m.Title, .Amount = m.Dec})
                Next
            End If

            AddLine(lines, titles.BalanceBefore, before, True)
            Dim received As List(Of Part) = incomes.Where(Function(part) part.Person <> "" OrElse groupId > 0).ToList()
            AddLines(lines, received, duesGroupBy, printTypeInTitles, titles.ReceivedAllAmount, True)
            AddLines(lines, incomes.Except(received).ToList(), GroupByType.Dues, False, Nothing, True)
            AddLines(lines, costs, expensesGroupBy, printTypeInTitles, Nothing, False)

            sums(SummaryColumns.StockBefore) = before
            sums(SummaryColumns.AllInAmount) = incomes.Sum(Function(part) part.Amount)
            sums(SummaryColumns.AllOutAmount) = costs.Sum(Function(part) part.Amount)
            sums(SummaryColumns.RemainedSummary) = sums(SummaryColumns.AllInAmount) - sums(SummaryColumns.AllOutAmount)
            sums(SummaryColumns.StockRemain) = before + sums(SummaryColumns.RemainedSummary)
            sums(SummaryColumns.ObligationsBefore) = ObligationsOn(connectionString, fromDate, True, groupId)
            sums(SummaryColumns.ObligationsRemained) = ObligationsOn(connectionString, lastOne, False, groupId)
            sums(SummaryColumns.DiscountsRegistered) = DbDouble(Sql.Scalar(connectionString, "SELECT SUM(s.Amount) FROM Discount s JOIN Dues d ON d.Id = s.DuesID LEFT JOIN Unit u ON u.Id = d.UnitIDNew " &
                "WHERE s.Canceled = 0 AND d.DuesDate >= ? AND d.DuesDate <= ? AND (? = 0 OR u.GroupID = ?)", fromDate, lastOne, groupId, groupId))

            Dim report As New DataSet()
            report.Tables.Add(summary)
            report.Tables.Add(lines)
            AddPrintedNames(lines, {"ColWithoutPayment", 217067, "ColInAmount", 127641, "ColWithoutReceive", 217195, "ColOutAmount", 127749, "ColRemained", 217256})
            Dim accounts As DataTable = NewTable("AccountsInfo", "ColAccount", GetType(Integer), "ColTitle", GetType(String), "ColDate", GetType(String), "ColComment", GetType(String),
                                                "ColKind", GetType(String), "ColPayer", GetType(String), "ColInAmount", GetType(Double), "ColOutAmount", GetType(Double), "ColRemained", GetType(Double))
            If withAccountsInfo Then
                For Each account As DataRow In Sql.Table(connectionString, "SELECT ID, Name, InitialAmount FROM Accounts WHERE ? = 1 OR Enabled = 1 ORDER BY ID", If(withDisabledAccounts, 1, 0)).Rows
                    Dim id As Integer = DbInteger(account("ID"))
                    Dim own As List(Of Movement) = movements.Where(Function(m) m.AccountId = id AndAlso m.Day(basis) IsNot Nothing).ToList()
                    Dim opening As Double = DbDouble(account("InitialAmount")) + own.Where(Function(m) m.Day(basis) < fromDate).Sum(Function(m) m.Inc - m.Dec)
                    Dim inc As Double = own.Where(Function(m) inPeriod(m.Day(basis))).Sum(Function(m) m.Inc)
                    Dim dec As Double = own.Where(Function(m) inPeriod(m.Day(basis))).Sum(Function(m) m.Dec)
                    accounts.Rows.Add(id, DbString(account("Name")), toDate, String.Format("{0}: {1:N0}", titles.BalanceBefore, opening), "", "", inc, dec, opening + inc - dec)
                Next
            End If
            AddPrintedNames(accounts, {"ColAccount", 127995, "ColTitle", 128837, "ColInAmount", 127641, "ColOutAmount", 127749, "ColRemained", 128877})
            report.Tables.Add(accounts)
            Return report
        End Function

        ''' <summary>
        ''' The columns again under the names the balance's print reads them by (hidden strings):
        ''' pairs of a column and the number of its other name.
        ''' </summary>
        Private Shared Sub AddPrintedNames(ByVal table As DataTable, ByVal pairs As Object())
            For i As Integer = 0 To pairs.Length - 1 Step 2
                table.Columns.Add(A.i.hh(CInt(pairs(i + 1))), table.Columns(CStr(pairs(i))).DataType, "[" & CStr(pairs(i)) & "]")
            Next
        End Sub

#End Region

#Region " Persons "

        ''' <summary>
        ''' A line of a person's account: a due he owes (debit) or a receipt of his (credit).
        ''' </summary>
        Private Class Entry
            Public PersonId As Integer
            Public Day As String
            Public Debit As Double
            Public Credit As Double
            Public Remain As Double
            Public IsJari As Boolean
            Public Code As Integer
            Public Description As String
        End Class

        ''' <summary>
        ''' The persons' accounts: their initial credit (before every day), their dues and their
        ''' receipts standing, a receipt on its day by the cheque basis.
        ''' </summary>
        Private Shared Function LoadEntries(ByVal connectionString As String, ByVal basis As ChequeBasis, ByVal withReceiptDetails As Boolean) As List(Of Entry)
            Dim entries As List(Of Entry) = LoadDues(connectionString, "", "", Nothing, Nothing).Where(Function(due) due.PersonId > 0).
                Select(Function(due) New Entry With {.PersonId = due.PersonId, .Day = due.DuesDate, .Debit = due.Amount, .Remain = due.Remain, .IsJari = due.TypeId = JariDuesType,
                                                    .Code = due.Id, .Description = due.Title & If(due.UnitName <> "", " - " & due.UnitName, "")}).ToList()
            For Each row As DataRow In Sql.Table(connectionString, "SELECT ID, InitialCredit FROM Persons WHERE IFNULL(InitialCredit, 0) <> 0").Rows
                entries.Add(New Entry With {.PersonId = DbInteger(row("ID")), .Day = "", .Credit = DbDouble(row("InitialCredit")), .Description = "اعتبار اولیه"})
            Next
            Dim details As ILookup(Of Integer, Detail) = If(withReceiptDetails, LoadDetails(connectionString), Nothing)
            For Each row As DataRow In Sql.Table(connectionString, "SELECT r.ID, r.PayerID, r.ResidNo, r.RecDate, r.Amount, r.Comment, IFNULL(c.ID, 0) AS ChequeRow, c.ChequeDate, c.RecAmountDate, c.ReturnBackDate " &
                    "FROM RecMoney r LEFT JOIN ReceivedCheques c ON c.ID = r.ChequeID WHERE r.isCancel = 0 AND r.PayerID > 0").Rows
                Dim day As String = DayOf(DbString(row("RecDate")), DbInteger(row("ChequeRow")) > 0, DbString(row("ChequeDate")), DbString(row("RecAmountDate")), DbString(row("ReturnBackDate")) <> "", basis)
                If day Is Nothing Then Continue For
                Dim description As String = "رسید " & DbString(row("ResidNo")) & If(DbString(row("Comment")) <> "", " - " & DbString(row("Comment")), "")
                If withReceiptDetails AndAlso details(DbInteger(row("ID"))).Any() Then description &= " (" & DetailsText(details(DbInteger(row("ID")))) & ")"
                entries.Add(New Entry With {.PersonId = DbInteger(row("PayerID")), .Day = day, .Credit = DbDouble(row("Amount")), .Code = DbInteger(row("ResidNo")), .Description = description})
            Next
            Return entries
        End Function

        ''' <summary>
        ''' The person's account from the date to the date: a row for each due (بدهکار) and receipt
        ''' (بستانکار) with the balance after it (مانده, credit positive), in the order of their days;
        ''' with balanceBeforeRow the first row is the balance before the from date, and with
        ''' includeLockedCredit a last row takes off his credit locked on the to date. The texts the
        ''' form passes that the rows do not use are kept as parameters.
        ''' </summary>
        Public Shared Function PersonFinancialReport(ByVal documentText As String, ByVal fromDateText As String, ByVal tenantText As String, ByVal limitText As String, ByVal ownerText As String,
                                                     ByVal legalText As String, ByVal ownerWord As String, ByVal clientWord As String, ByVal fromDate As String, ByVal toDate As String,
                                                     ByVal chequeStatus As ChequeStatus, ByVal personId As Integer, ByVal referenceText As String, ByVal personText As String, ByVal connectionString As String,
                                                     ByVal unknownText As String, ByVal noneText As String, ByVal legalPersonText As String, ByVal fromPersonText As String, ByVal toPersonText As String,
                                                     ByVal withReceiptDetails As Boolean, ByVal commentText As String, ByVal balanceBeforeText As String, ByVal balanceBeforeRow As Boolean,
                                                     ByVal includeLockedCredit As Boolean) As DataTable
            Dim lastOne As String = If(toDate = "", LastDay, toDate)
            Dim entries As List(Of Entry) = LoadEntries(connectionString, BasisOf(chequeStatus), withReceiptDetails).Where(Function(entry) entry.PersonId = personId AndAlso entry.Day <= lastOne).
                OrderBy(Function(entry) entry.Day).ThenBy(Function(entry) entry.Credit).ThenBy(Function(entry) entry.Code).ToList()
            Dim result As DataTable = NewTable("PersonFinancialReport", "کد حساب", GetType(Integer), "تاریخ سند", GetType(String), "توضیحات", GetType(String), "بدهکار", GetType(Double),
                                               "بستانکار", GetType(Double), "مانده", GetType(Double))
            Dim balance As Double = entries.Where(Function(entry) entry.Day < fromDate).Sum(Function(entry) entry.Credit - entry.Debit)
            If balanceBeforeRow Then result.Rows.Add(DBNull.Value, fromDate, balanceBeforeText & " " & fromDateText & " " & fromDate, DBNull.Value, DBNull.Value, balance)
            For Each entry As Entry In entries.Where(Function(one) one.Day >= fromDate)
                balance += entry.Credit - entry.Debit
                result.Rows.Add(entry.Code, entry.Day, entry.Description, entry.Debit, entry.Credit, balance)
            Next
            If includeLockedCredit Then
                Dim locked As Double = DbDouble(Sql.Scalar(connectionString, "SELECT SUM(Amount) FROM CreditLock WHERE PersonID = ? AND LockDate <= ? AND (IFNULL(UnlockDate, '') = '' OR UnlockDate > ?)", personId, lastOne, lastOne))
                If locked > 0 Then
                    balance -= locked
                    result.Rows.Add(DBNull.Value, toDate, "اعتبار قفل شده", locked, 0, balance)
                End If
            End If
            Return result
        End Function

        ''' <summary>
        ''' A row for each person given: his credit before the from date (PrevCredit) and what he
        ''' still owed on his dues before it (PrevDuesAmount); his dues (current ones as monthly
        ''' charge, the rest as other) and receipts in the period; his credit after it (Credit,
        ''' negative when he owes); what he still owes on his dues up to the to date; and what he
        ''' must pay to settle (ToPay).
        ''' </summary>
        Public Shared Function PersonsFinancialSummaryReport(ByVal personIds As ArrayList, ByVal personIdColumn As String, ByVal addressText As String, ByVal positionText As String,
                                                             ByVal fromDate As String, ByVal toDate As String, ByVal chequeStatus As ChequeStatus, ByVal organizationId As Object,
                                                             ByVal connectionString As String) As DataTable
            Dim lastOne As String = If(toDate = "", LastDay, toDate)
            Dim entries As ILookup(Of Integer, Entry) = LoadEntries(connectionString, BasisOf(chequeStatus), False).Where(Function(entry) entry.Day <= lastOne).ToLookup(Function(entry) entry.PersonId)
            Dim names As Dictionary(Of Integer, String) = Sql.Table(connectionString, "SELECT ID, Name FROM Persons").Rows.Cast(Of DataRow)().ToDictionary(Function(row) DbInteger(row("ID")), Function(row) DbString(row("Name")))
            Dim result As DataTable = NewTable("PersonsSummary", "PayerId", GetType(Integer), "FullName", GetType(String))
            For Each column As String In {"PrevCredit", "PrevDuesAmount", "DuesAmount", "MontlyChargeDuesAmount", "OtherChargeDuesAmount", "PaymentsAmount", "Credit",
                                          "RemainingDuesAmount", "RemainingMontlyChargeDuesAmount", "RemainingOtherChargeDuesAmount", "ToPay"}
                result.Columns.Add(column, GetType(Double))
            Next
            For Each id As Integer In personIds.Cast(Of Object)().Select(Function(value) DbInteger(value))
                Dim own As IEnumerable(Of Entry) = entries(id)
                Dim before As IEnumerable(Of Entry) = own.Where(Function(entry) entry.Day < fromDate)
                Dim period As IEnumerable(Of Entry) = own.Where(Function(entry) entry.Day >= fromDate)
                Dim prevCredit As Double = before.Sum(Function(entry) entry.Credit - entry.Debit)
                Dim credit As Double = prevCredit + period.Sum(Function(entry) entry.Credit - entry.Debit)
                result.Rows.Add(id, If(names.ContainsKey(id), names(id), ""), prevCredit, before.Sum(Function(entry) entry.Remain),
                                period.Sum(Function(entry) entry.Debit), period.Where(Function(entry) entry.IsJari).Sum(Function(entry) entry.Debit),
                                period.Where(Function(entry) Not entry.IsJari).Sum(Function(entry) entry.Debit), period.Sum(Function(entry) entry.Credit), credit,
                                own.Sum(Function(entry) entry.Remain), own.Where(Function(entry) entry.IsJari).Sum(Function(entry) entry.Remain),
                                own.Where(Function(entry) Not entry.IsJari).Sum(Function(entry) entry.Remain), Math.Max(-credit, 0))
            Next
            Return result
        End Function

        ''' <summary>
        ''' The debtors: the persons whose unpaid dues (dated in the range and of the group's units
        ''' when given; "" and "0" for none) come to more than their credit. Col1 their units, Col4
        ''' the name, Col3 the amount of those dues, Col7 what is unpaid of them, Col6 that less the
        ''' credit (to ask for), Col10 the person's id, Col12 the day of his last receipt, and with
        ''' withDetails Col13 the dues unpaid.
        ''' </summary>
        Public Shared Function DebtorReport(ByVal fromDate As String, ByVal toDate As String, ByVal groupId As String, ByVal connectionString As String, ByVal withDetails As Boolean) As DataTable
            Dim group As Integer = DbInteger(Val(groupId))
            Dim persons As Dictionary(Of Integer, DataRow) = Sql.Table(connectionString, "SELECT p.ID, p.Name, p.Credit, (SELECT MAX(RecDate) FROM RecMoney WHERE PayerID = p.ID AND isCancel = 0) AS LastReceipt FROM Persons p").
                Rows.Cast(Of DataRow)().ToDictionary(Function(row) DbInteger(row("ID")))
            Dim result As DataTable = NewTable("Debtors", "Col1", GetType(String), "Col4", GetType(String), "Col3", GetType(Double), "Col6", GetType(Double), "Col7", GetType(Double),
                                               "Col10", GetType(Integer), "Col12", GetType(String), "Col13", GetType(String))
            For Each own In LoadDues(connectionString, fromDate, toDate, Nothing, Nothing).Where(Function(due) due.Remain > 0 AndAlso persons.ContainsKey(due.PersonId) AndAlso (group = 0 OrElse due.GroupId = group)).GroupBy(Function(due) due.PersonId)
                Dim person As DataRow = persons(own.Key)
                Dim unpaid As Double = own.Sum(Function(due) due.Remain)
                Dim toAsk As Double = unpaid - DbDouble(person("Credit"))
                If toAsk <= 0 Then Continue For
                result.Rows.Add(String.Join("، ", own.Select(Function(due) due.UnitName).Where(Function(name) name <> "").Distinct()), DbString(person("Name")), own.Sum(Function(due) due.Amount), toAsk, unpaid,
                                own.Key, DbString(person("LastReceipt")), If(withDetails, DuesText(own), ""))
            Next
            Return result
        End Function

        ''' <summary>
        ''' The creditors: the persons the building owes, a contractor what each of his costs asks
        ''' beyond what was paid of it and, with withCredit, a person his credit. Orders is the count of his
        ''' costs, TotalPayable their amount, TotalOrderAmount what was paid of them and Kasti what
        ''' is owed him; with onlyContractors, only persons with costs. The form's fixed codes are
        ''' not read.
        ''' </summary>
        Public Shared Function CreditorReport(ByVal firstCode As Short, ByVal secondCode As Integer, ByVal withCredit As Boolean, ByVal onlyContractors As Boolean, ByVal thirdCode As Integer,
                                              ByVal connectionString As String) As DataTable
            Dim result As DataTable = NewTable("Creditors", "PersonID", GetType(Integer), "Name", GetType(String), "Orders", GetType(Integer), "TotalPayable", GetType(Double),
                                               "TotalOrderAmount", GetType(Double), "Kasti", GetType(Double))
            For Each row As DataRow In Sql.Table(connectionString, "SELECT p.ID, p.Name, IFNULL(p.Credit, 0) AS Credit, COUNT(c.id) AS Orders, IFNULL(SUM(c.Amount), 0) AS Payable, IFNULL(SUM(c.MoneyT), 0) AS Paid, " &
                    "IFNULL(SUM(MAX(IFNULL(c.Amount, 0) - IFNULL(c.MoneyT, 0), 0)), 0) AS Unpaid " &
                    "FROM Persons p LEFT JOIN Cost c ON c.Contractor = p.ID GROUP BY p.ID, p.Name, p.Credit ORDER BY p.Name").Rows
                Dim owed As Double = DbDouble(row("Unpaid")) + If(withCredit, Math.Max(DbDouble(row("Credit")), 0), 0)
                If owed > 0 AndAlso (Not onlyContractors OrElse DbInteger(row("Orders")) > 0) Then
                    result.Rows.Add(row("ID"), row("Name"), row("Orders"), row("Payable"), row("Paid"), owed)
                End If
            Next
            Return result
        End Function

#End Region

#Region " Units "

        ''' <summary>
        ''' A due with its unit, person and what is unpaid of it.
        ''' </summary>
        Private Class UnitDue
            Public Id As Integer
            Public UnitId As Integer
            Public UnitName As String
            Public GroupId As Integer
            Public PersonId As Integer
            Public PersonName As String
            Public DuesDate As String
            Public Deadline As String
            Public Amount As Double
            Public PaidAmount As Double
            Public Paid As Boolean
            Public PaidDate As String
            Public TypeId As Integer
            Public Title As String
            Public Comments As String

            Public ReadOnly Property Remain As Double
                Get
                    Return Amount - PaidAmount
                End Get
            End Property

            ''' <summary>
            ''' 1 for current (Jari) dues, 2 for development (Omrani), 3 for the others.
            ''' </summary>
            Public ReadOnly Property Category As Integer
                Get
                    Return If(TypeId = JariDuesType, 1, If(TypeId = OmraniDuesType, 2, 3))
                End Get
            End Property

            ''' <summary>
            ''' Days it has been due on the day: from its deadline, or its date without one.
            ''' </summary>
            Public Function OverdueDays(ByVal atDay As String) As Integer
                Return DaysSince(If(Deadline <> "", Deadline, DuesDate), atDay)
            End Function
        End Class

        ''' <summary>
        ''' The dues dated in the range ("" for no limit), of the types or kinds chosen (a type stands
        ''' for all its kinds; none chosen is all).
        ''' </summary>
        Private Shared Function LoadDues(ByVal connectionString As String, ByVal fromDate As String, ByVal toDate As String, ByVal types As List(Of Integer), ByVal kinds As List(Of Integer)) As List(Of UnitDue)
            Dim text As String = "SELECT d.Id, d.UnitIDNew, u.UnitName, u.GroupID, d.PersonID, p.Name AS PersonName, d.DuesDate, d.PaymentDeadline, d.Amount, d.PaidAmount, d.Paid, d.PaidDate, " &
                "k.DuesTypeID, k.Title, d.AdditionalTitle, d.Comments FROM Dues d LEFT JOIN DuesKind k ON k.Id = d.DuesKindID LEFT JOIN Unit u ON u.Id = d.UnitIDNew LEFT JOIN Persons p ON p.ID = d.PersonID " &
                "WHERE (? = '' OR d.DuesDate >= ?) AND (? = '' OR d.DuesDate <= ?)"
            Dim values As New List(Of Object) From {If(fromDate, ""), If(fromDate, ""), If(toDate, ""), If(toDate, "")}
            types = If(types, New List(Of Integer))
            kinds = If(kinds, New List(Of Integer))
            If types.Count + kinds.Count > 0 Then
                text &= " AND (k.DuesTypeID IN (" & Marks(types.Count) & ") OR d.DuesKindID IN (" & Marks(kinds.Count) & "))"
                values.AddRange(types.Concat(kinds).Cast(Of Object))
            End If
            Return Sql.Table(connectionString, text & " ORDER BY d.DuesDate, d.Id", values.ToArray()).Rows.Cast(Of DataRow)().Select(Function(row) New UnitDue With {
                .Id = DbInteger(row("Id")), .UnitId = DbInteger(row("UnitIDNew")), .UnitName = DbString(row("UnitName")), .GroupId = DbInteger(row("GroupID")),
                .PersonId = DbInteger(row("PersonID")), .PersonName = DbString(row("PersonName")), .DuesDate = DbString(row("DuesDate")), .Deadline = DbString(row("PaymentDeadline")),
                .Amount = DbDouble(row("Amount")), .PaidAmount = DbDouble(row("PaidAmount")), .Paid = DbBoolean(row("Paid")), .PaidDate = DbString(row("PaidDate")), .TypeId = DbInteger(row("DuesTypeID")),
                .Title = Trim(DbString(row("Title")) & " " & DbString(row("AdditionalTitle"))), .Comments = DbString(row("Comments"))}).ToList()
        End Function

        ''' <summary>
        ''' The dues as text: "title date: unpaid" each.
        ''' </summary>
        Private Shared Function DuesText(ByVal dues As IEnumerable(Of UnitDue)) As String
            Return String.Join("، ", dues.Select(Function(due) String.Format("{0} {1}: {2:N0}", due.Title, due.DuesDate, due.Remain)))
        End Function

        ''' <summary>
        ''' Whether one of the unpaid dues of the category has been due more than the days on the day
        ''' (always for days below 0: no limit).
        ''' </summary>
        Private Shared Function Overdue(ByVal dues As IEnumerable(Of UnitDue), ByVal category As Integer, ByVal days As Integer, ByVal atDay As String) As Boolean
            Return days < 0 OrElse dues.Any(Function(due) due.Category = category AndAlso due.OverdueDays(atDay) > days)
        End Function

        ''' <summary>
        ''' The units (of the group; every group for 0) with their active owner and tenant.
        ''' </summary>
        Private Const UnitsWithPersons As String = "SELECT u.Id AS UnitID, u.UnitName, u.GroupID, g.Name AS GroupName, u.Metraj, u.stage AS Stage, u.RoomCount, u.IsEmpty, u.NoCharge, u.Tel, u.PostalCode, " &
            "o.PersonID AS OwnerID, op.Name AS OwnerName, op.Mobile1 AS OwnerMobile, IFNULL(op.Credit, 0) AS OwnerCredit, o.EntryDate AS OwnerEntryDate, " &
            "t.PersonID AS TenantID, tp.Name AS TenantName, tp.Mobile1 AS TenantMobile, IFNULL(tp.Credit, 0) AS TenantCredit, t.EntryDate AS TenantEntryDate, " &
            "COALESCE(NULLIF(t.EndDate, ''), tp.ContractEndDate) AS TenantEndDate, COALESCE(tp.Name, op.Name) AS FullName, IFNULL(t.PersonCount, o.PersonCount) AS PersonCount " &
            "FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID " &
            "LEFT JOIN PersonUnit o ON o.ID = (SELECT MAX(ID) FROM PersonUnit WHERE UnitIDNew = u.Id AND IsOwner = 1 AND Active = 1) LEFT JOIN Persons op ON op.ID = o.PersonID " &
            "LEFT JOIN PersonUnit t ON t.ID = (SELECT MAX(ID) FROM PersonUnit WHERE UnitIDNew = u.Id AND IsOwner = 0 AND Active = 1) LEFT JOIN Persons tp ON tp.ID = t.PersonID " &
            "WHERE (? = 0 OR u.GroupID = ?)"

        ''' <summary>
        ''' The units of the group in the state: with residents (an owner or tenant and not empty),
        ''' empty, rented (with a tenant), lived in by the owner, empty though rented, without an
        ''' owner (for sale or to buy) or free of charge (common); all for All.
        ''' </summary>
        Private Shared Function LoadUnits(ByVal connectionString As String, ByVal groupId As Integer, ByVal status As UnitStatus) As DataTable
            Dim condition As String = ""
            Select Case status
                Case UnitStatus.Residents : condition = " AND u.IsEmpty = 0 AND (o.ID IS NOT NULL OR t.ID IS NOT NULL)"
                Case UnitStatus.NonOccupied : condition = " AND u.IsEmpty = 1"
                Case UnitStatus.Rented : condition = " AND t.ID IS NOT NULL"
                Case UnitStatus.OwnerResident : condition = " AND u.IsEmpty = 0 AND t.ID IS NULL AND o.ID IS NOT NULL"
                Case UnitStatus.NonOccupiedRented : condition = " AND u.IsEmpty = 1 AND t.ID IS NOT NULL"
                Case UnitStatus.OnSell, UnitStatus.OnBuy : condition = " AND o.ID IS NULL"
                Case UnitStatus.OtherType : condition = " AND u.NoCharge = 1"
            End Select
            Return Sql.Table(connectionString, UnitsWithPersons & condition & " ORDER BY u.GroupID, u.Id", groupId, groupId)
        End Function

        ''' <summary>
        ''' The units of the group by their state (combo values 1 debtor, 2 settled, 3 creditor):
        ''' the unpaid dues of the unit dated in the range, of the types and kinds chosen, split into
        ''' this month's current dues (MonthDebit, the to date's month), earlier current ones
        ''' (JariDebit), development (OmraniDebit) and other (OtherDebit), and the credit of the one
        ''' who pays (the tenant, else the owner); with withOwnerCreditForTenant a tenant's row takes
        ''' the owner's credit too. The day limits (below 0: none) keep units with a due of the kind
        ''' overdue more days; the amount limits units whose debt is more and less than them. The
        ''' form's name for the operation is not read.
        ''' </summary>
        Public Shared Function UnitsDebitReport(ByVal debtState As UnitStatus, ByVal groupId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal jariDays As Integer,
                                                ByVal omraniDays As Integer, ByVal otherDays As Integer, ByVal minimumAmount As Integer, ByVal maximumAmount As Double, ByVal operationText As String,
                                                ByVal onlyResidents As Boolean, ByVal withPhone As Boolean, ByVal duesTypes As List(Of Integer), ByVal duesKinds As List(Of Integer),
                                                ByVal withOwnerCreditForTenant As Boolean, ByVal connectionString As String) As DataTable
            Dim month As String = If(toDate = "", Today(), toDate).Substring(0, 7)
            Dim dues As ILookup(Of Integer, UnitDue) = LoadDues(connectionString, fromDate, toDate, duesTypes, duesKinds).Where(Function(due) due.Remain > 0).ToLookup(Function(due) due.UnitId)
            Dim result As DataTable = NewTable("UnitsDebit", "groupID", GetType(Integer), "UnitNumber", GetType(String), "OwnerTenant", GetType(String), "PersonName", GetType(String),
                                               "DebitAmount", GetType(Double), "MonthDebit", GetType(Double), "JariDebit", GetType(Double), "OmraniDebit", GetType(Double), "OtherDebit", GetType(Double),
                                               "personDebitAmount", GetType(Double), "ToPay", GetType(Double), "DebitDetails", GetType(String))
            For Each unit As DataRow In LoadUnits(connectionString, groupId, UnitStatus.All).Rows
                Dim own As IEnumerable(Of UnitDue) = dues(DbInteger(unit("UnitID")))
                Dim hasTenant As Boolean = Not IsDBNull(unit("TenantID"))
                Dim payer As String = If(hasTenant, "Tenant", "Owner")
                If onlyResidents AndAlso (DbBoolean(unit("IsEmpty")) OrElse IsDBNull(unit(payer & "ID"))) Then Continue For
                Dim ownerTenant As String = If(hasTenant, "Tenant", If(IsDBNull(unit("OwnerID")), "", If(DbBoolean(unit("IsEmpty")), "OwnerWithoutTenant", "Owner")))
                Dim credit As Double = DbDouble(unit(payer & "Credit"))
                If withOwnerCreditForTenant AndAlso hasTenant AndAlso DbDouble(unit("OwnerCredit")) > 0 Then
                    credit += DbDouble(unit("OwnerCredit"))
                    ownerTenant = "OwnerFromTenant"
                End If
                Dim debt As Double = own.Sum(Function(due) due.Remain)
                Dim state As Integer = If(debt > credit, 1, If(debt = credit, 2, 3))
                If state <> CInt(debtState) OrElse Not Overdue(own, 1, jariDays, toDate) OrElse Not Overdue(own, 2, omraniDays, toDate) OrElse Not Overdue(own, 3, otherDays, toDate) Then Continue For
                If (minimumAmount > 0 AndAlso debt <= minimumAmount) OrElse debt >= maximumAmount Then Continue For
                Dim name As String = DbString(unit(payer & "Name"))
                If withPhone AndAlso DbString(unit(payer & "Mobile")) <> "" Then name &= " - " & DbString(unit(payer & "Mobile"))
                result.Rows.Add(unit("GroupID"), unit("UnitName"), ownerTenant, name, debt,
                                own.Where(Function(due) due.Category = 1 AndAlso due.DuesDate.StartsWith(month)).Sum(Function(due) due.Remain),
                                own.Where(Function(due) due.Category = 1 AndAlso Not due.DuesDate.StartsWith(month)).Sum(Function(due) due.Remain),
                                own.Where(Function(due) due.Category = 2).Sum(Function(due) due.Remain), own.Where(Function(due) due.Category = 3).Sum(Function(due) due.Remain),
                                credit, Math.Max(debt - credit, 0), DuesText(own))
            Next
            Return result
        End Function

        ''' <summary>
        ''' For the messages: a person of each unit of the group in the state, the owner, the tenant,
        ''' or for another type the one who lives there (the tenant, else the owner), with his unpaid
        ''' dues on the unit dated in the range ("" for none) and his credit; with onlyWithDebit only
        ''' those who owe, on dues of the types and kinds chosen. The day limits (below 0: none) keep
        ''' persons with a due of the kind overdue more days, the amount limits those who owe more and
        ''' less than them. The form's texts for an error are not read.
        ''' </summary>
        Public Shared Function GetPersonUnitInfoforMessaging(ByVal status As UnitStatus, ByVal personType As PersonType, ByVal groupId As Integer, ByVal duesTypes As List(Of Integer),
                                                             ByVal duesKinds As List(Of Integer), ByVal connectionString As String, ByVal onlyWithDebit As Boolean, ByVal fromDate As String,
                                                             ByVal toDate As String, ByVal jariDays As Integer, ByVal omraniDays As Integer, ByVal otherDays As Integer, ByVal minimumAmount As Integer,
                                                             ByVal maximumAmount As Double, ByVal operationText As String, ByVal errorTitle As String) As List(Of UnitInfoforReport)
            Dim dues As List(Of UnitDue) = LoadDues(connectionString, fromDate, toDate, If(onlyWithDebit, duesTypes, Nothing), If(onlyWithDebit, duesKinds, Nothing)).Where(Function(due) due.Remain > 0).ToList()
            Dim result As New List(Of UnitInfoforReport)
            For Each unit As DataRow In LoadUnits(connectionString, groupId, status).Rows
                Dim who As String = If(personType = PersonType.Owner, "Owner", If(personType = PersonType.Tenant OrElse Not IsDBNull(unit("TenantID")), "Tenant", "Owner"))
                If IsDBNull(unit(who & "ID")) Then Continue For
                Dim personId As Integer = DbInteger(unit(who & "ID"))
                Dim own As List(Of UnitDue) = dues.Where(Function(due) due.UnitId = DbInteger(unit("UnitID")) AndAlso due.PersonId = personId).ToList()
                Dim info As New UnitInfoforReport With {.PersonID = personId, .PersonName = DbString(unit(who & "Name")), .MobileNumber = DbString(unit(who & "Mobile")),
                    .UnitName = DbString(unit("UnitName")), .GroupName = DbString(unit("GroupName")), .PersonCredit = DbDouble(unit(who & "Credit")),
                    .AllDuesAmount = own.Sum(Function(due) due.Remain), .AllDuesList = DuesText(own),
                    .JariDuesAmount = own.Where(Function(due) due.Category = 1).Sum(Function(due) due.Remain), .JariDuesList = DuesText(own.Where(Function(due) due.Category = 1)),
                    .OmraniDuesAmount = own.Where(Function(due) due.Category = 2).Sum(Function(due) due.Remain), .OmraniDuesList = DuesText(own.Where(Function(due) due.Category = 2)),
                    .OtherDuesAmount = own.Where(Function(due) due.Category = 3).Sum(Function(due) due.Remain), .OtherDuesList = DuesText(own.Where(Function(due) due.Category = 3))}
                If onlyWithDebit AndAlso info.AllDuesAmount <= 0 Then Continue For
                If Not Overdue(own, 1, jariDays, toDate) OrElse Not Overdue(own, 2, omraniDays, toDate) OrElse Not Overdue(own, 3, otherDays, toDate) Then Continue For
                If (minimumAmount > 0 AndAlso info.AllDuesAmount <= minimumAmount) OrElse info.AllDuesAmount >= maximumAmount Then Continue For
                result.Add(info)
            Next
            Return result
        End Function

        ''' <summary>
        ''' The unit's dues dated in the range, of the types and kinds chosen: Title, Amount,
        ''' PaidAmount, NotPaidAmount, Paid, CommentText (the person and the comments), and the due's
        ''' date and paid date under the names given; with onlyNotPaid only those not paid, with
        ''' onlyActivePersons only those of its present owner and tenant.
        ''' </summary>
        Public Shared Function UnitDuesReport(ByVal unitId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal dateColumn As String, ByVal paidDateColumn As String,
                                              ByVal duesTypes As List(Of Integer), ByVal duesKinds As List(Of Integer), ByVal connectionString As String, ByVal onlyNotPaid As Boolean,
                                              ByVal onlyActivePersons As Boolean) As DataTable
            Dim active As List(Of Integer) = Sql.Table(connectionString, "SELECT PersonID FROM PersonUnit WHERE UnitIDNew = ? AND Active = 1", unitId).Rows.Cast(Of DataRow)().Select(Function(row) DbInteger(row("PersonID"))).ToList()
            Dim result As DataTable = NewTable("UnitDues", "Title", GetType(String), dateColumn, GetType(String), "Amount", GetType(Double), "PaidAmount", GetType(Double), "NotPaidAmount", GetType(Double),
                                               "Paid", GetType(Boolean), paidDateColumn, GetType(String), "CommentText", GetType(String))
            For Each due As UnitDue In LoadDues(connectionString, fromDate, toDate, duesTypes, duesKinds).Where(Function(one) one.UnitId = unitId AndAlso (Not onlyNotPaid OrElse one.Remain > 0) AndAlso
                                                                                                              (Not onlyActivePersons OrElse active.Contains(one.PersonId)))
                result.Rows.Add(due.Title & " " & due.DuesDate, due.DuesDate, due.Amount, due.PaidAmount, due.Remain, due.Remain <= 0, due.PaidDate,
                                Trim(due.PersonName & " " & due.Comments))
            Next
            Return result
        End Function

        ''' <summary>
        ''' The columns of the yearly dues grid: a unit's dues and what was paid of them in each
        ''' month of the year, under the field names the grid is given.
        ''' </summary>
        Private Shared ReadOnly MonthColumns As Integer() = {130042, 130079, 130099, 130126, 130146, 130179, 130199, 130219, 130239, 130259, 130279, 130299}
        Private Shared ReadOnly MonthPaidColumns As Integer() = {132853, 132943, 133006, 133065, 133128, 133193, 133252, 133313, 133372, 133429, 130344, 133492}

        ''' <summary>
        ''' A row for each unit of the group (every group for 0): its group, unit and resident, and
        ''' for each month of the year the amount of its dues of the types and kinds chosen and what
        ''' was paid of them.
        ''' </summary>
        Public Shared Function YearlyMonthlyDuesReport(ByVal groupId As Integer, ByVal year As Integer, ByVal duesTypes As List(Of Integer), ByVal duesKinds As List(Of Integer),
                                                       ByVal connectionString As String) As DataTable
            Dim dues As ILookup(Of Integer, UnitDue) = LoadDues(connectionString, year & "/01/01", year & "/12/31", duesTypes, duesKinds).ToLookup(Function(due) due.UnitId)
            Dim result As DataTable = NewTable("YearlyDues", A.i.hh(4761), GetType(String), A.i.hh(4806), GetType(String), A.i.hh(31107), GetType(String))
            For Each column As Integer In MonthColumns.Concat(MonthPaidColumns)
                result.Columns.Add(A.i.hh(column), GetType(Double)).DefaultValue = 0.0
            Next
            For Each unit As DataRow In LoadUnits(connectionString, groupId, UnitStatus.All).Rows
                Dim row As DataRow = result.Rows.Add(unit("GroupName"), unit("UnitName"), unit("FullName"))
                For Each ofMonth In dues(DbInteger(unit("UnitID"))).GroupBy(Function(due) CInt(due.DuesDate.Substring(5, 2)))
                    row(A.i.hh(MonthColumns(ofMonth.Key - 1))) = ofMonth.Sum(Function(due) due.Amount)
                    row(A.i.hh(MonthPaidColumns(ofMonth.Key - 1))) = ofMonth.Sum(Function(due) due.PaidAmount)
                Next
            Next
            Return result
        End Function

        ''' <summary>
        ''' Each unit without an active tenant, with its owner; the tenant's columns, the end of his
        ''' contract and the days left to it from the day, stay empty.
        ''' </summary>
        Public Shared Function UnitRentsReport(ByVal today As String, ByVal connectionString As String) As DataTable
            Dim result As DataTable = NewTable("UnitRents", "GroupID", GetType(Integer), "UnitID", GetType(String), "OwnerName", GetType(String), "TenantName", GetType(String),
                                               "RentFinishDate", GetType(String), "RemainingDays", GetType(Integer))
            For Each unit As DataRow In LoadUnits(connectionString, 0, UnitStatus.All).Rows
                If Not IsDBNull(unit("TenantID")) Then Continue For
                Dim finish As String = DbString(unit("TenantEndDate"))
                result.Rows.Add(unit("GroupID"), unit("UnitName"), unit("OwnerName"), unit("TenantName"), finish, If(finish = "", CObj(DBNull.Value), DaysSince(today, finish)))
            Next
            Return result
        End Function

        ''' <summary>
        ''' The members who pay on time: each owner (memberType 1), tenant (2) or both (3) of the
        ''' group's units whose dues dated in the range, of the types and kinds chosen, were paid
        ''' within the days of falling due at least the times given (with continuously, the times in
        ''' a row up to the last due) and none of whose dues is unpaid longer than that; with
        ''' onlyWithDues only members with dues. PaymentNo is the count of dues paid on time.
        ''' </summary>
        Public Shared Function GoodDealers(ByVal memberType As Integer, ByVal groupId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal duesTypes As List(Of Integer),
                                           ByVal duesKinds As List(Of Integer), ByVal days As Integer, ByVal times As Integer, ByVal continuously As Boolean, ByVal onlyWithDues As Boolean,
                                           ByVal withFullInfo As Boolean, ByVal connectionString As String) As DataTable
            Dim dues As List(Of UnitDue) = LoadDues(connectionString, fromDate, toDate, duesTypes, duesKinds)
            Dim result As DataTable = NewTable("GoodDealers", "GroupId", GetType(Integer), "UnitNumber", GetType(String), "UnitStatus", GetType(String), "HandInPerson", GetType(String), "PaymentNo", GetType(Integer))
            For Each unit As DataRow In LoadUnits(connectionString, groupId, UnitStatus.All).Rows
                For Each who As String In {"Owner", "Tenant"}
                    If IsDBNull(unit(who & "ID")) OrElse (memberType = 1 AndAlso who <> "Owner") OrElse (memberType = 2 AndAlso who <> "Tenant") OrElse memberType < 1 OrElse memberType > 3 Then Continue For
                    Dim own As List(Of UnitDue) = dues.Where(Function(due) due.UnitId = DbInteger(unit("UnitID")) AndAlso due.PersonId = DbInteger(unit(who & "ID"))).ToList()
                    If onlyWithDues AndAlso own.Count = 0 Then Continue For
                    If own.Any(Function(due) due.Remain > 0 AndAlso due.OverdueDays(toDate) > days) Then Continue For
                    Dim onTime As List(Of Boolean) = own.Select(Function(due) due.Remain <= 0 AndAlso due.PaidDate <> "" AndAlso DaysSince(If(due.Deadline <> "", due.Deadline, due.DuesDate), due.PaidDate) <= days).ToList()
                    Dim count As Integer = If(continuously, onTime.AsEnumerable().Reverse().TakeWhile(Function(paid) paid).Count(), onTime.Where(Function(paid) paid).Count())
                    If count < times Then Continue For
                    Dim name As String = DbString(unit(who & "Name"))
                    If withFullInfo AndAlso DbString(unit(who & "Mobile")) <> "" Then name &= " - " & DbString(unit(who & "Mobile"))
                    result.Rows.Add(unit("GroupID"), unit("UnitName"), If(who = "Owner", "مالک", "مستاجر"), name, count)
                Next
            Next
            Return result
        End Function

        ''' <summary>
        ''' The units of the group (every group for 0) in the state, with their characteristics, their
        ''' owner and tenant and the one who lives there (FullName). The select-list pieces the form
        ''' passes name columns of another database and are not read.
        ''' </summary>
        Public Shared Function PersonUnitReport(ByVal status As UnitStatus, ByVal columns As String, ByVal rentColumn As String, ByVal nameColumn As String, ByVal connectionString As String,
                                                ByVal groupId As Integer) As DataTable
            Return LoadUnits(connectionString, groupId, status)
        End Function

        ''' <summary>
        ''' The residence records changed in the range ("" for no limit), of the status (0 for all).
        ''' </summary>
        Public Shared Function ResidenceRecordChanges(ByVal fromDate As String, ByVal toDate As String, ByVal status As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id AS ID, StatusID AS RecordStatus, PersonCount AS [Count], PersonID, UnitIDNew AS UnitID, ChangeDate AS [Date] FROM ResidenceRecords " &
                "WHERE (? = '' OR ChangeDate >= ?) AND (? = '' OR ChangeDate <= ?) AND (? = 0 OR StatusID = ?) ORDER BY ChangeDate, Id", fromDate, fromDate, toDate, toDate, status, status)
        End Function

#End Region

#Region " Costs "

        ''' <summary>
        ''' The costs dated in the range of the types and kinds chosen (none: all), of the group,
        ''' contractor and account (paid from it) when above 0, paid in the paid range when one is
        ''' given (a cheque's payment on its day by the basis), not paid or paid (the PayStatus values)
        ''' or all; with onlyWithCheque those paid by cheque, without withSystemCosts none of a system
        ''' kind. Columns آی_دی (the name the form's own table gives it) and CostId the cost's id,
        ''' CostCode its kind's, CostTitle the kind (after its top group and group when asked),
        ''' CostKind the kind's type, Receiver the contractor,
        ''' CostAmount, CostRemain what is unpaid, ChequeNo and ChequeDate of its last cheque and
        ''' InsertIModifyUser who last wrote it. With groupBy the rows of one type (1), start date
        ''' (2), end date (3) or title (4) make one.
        ''' </summary>
        Public Shared Function CostReport(ByVal costTypes As List(Of Integer), ByVal costKinds As List(Of Integer), ByVal chequeStatus As ChequeStatus, ByVal paidStatus As Integer,
                                          ByVal onlyWithCheque As Boolean, ByVal fromDate As String, ByVal toDate As String, ByVal groupBy As Boolean, ByVal groupByType As Integer,
                                          ByVal connectionString As String, ByVal paidFromDate As String, ByVal paidToDate As String, ByVal groupId As Integer, ByVal accountId As Integer,
                                          ByVal contractorId As Integer, ByVal withTopGroup As Boolean, ByVal withGroup As Boolean, ByVal withSystemCosts As Boolean) As DataTable
            Dim basis As ChequeBasis = BasisOf(chequeStatus)
            Dim text As String = "SELECT c.id, c.CostKindID, c.Amount, IFNULL(c.MoneyT, 0) AS Paid, c.CostDate, c.StartDate, c.FinishDate, c.Contractor, p.Name AS ContractorName, " &
                "k.Title, k.[Group] AS KindGroup, k.TopGroup, y.Title AS TypeTitle, COALESCE(w.Name, i.Name) AS Writer FROM Cost c LEFT JOIN CostKind k ON k.Id = c.CostKindID " &
                "LEFT JOIN CostType y ON y.Id = k.CostTypeID LEFT JOIN Persons p ON p.ID = c.Contractor LEFT JOIN Persons i ON i.ID = c.InsertPersonID LEFT JOIN Persons w ON w.ID = c.UpdatePersonID " &
                "WHERE (? = '' OR c.CostDate >= ?) AND (? = '' OR c.CostDate <= ?) AND (? = 0 OR c.GroupID = ?) AND (? = 0 OR c.Contractor = ?) AND (? = 1 OR k.IsSystematic = 0 OR k.IsSystematic IS NULL)"
            Dim values As New List(Of Object) From {fromDate, fromDate, toDate, toDate, groupId, groupId, contractorId, contractorId, If(withSystemCosts, 1, 0)}
            costTypes = If(costTypes, New List(Of Integer))
            costKinds = If(costKinds, New List(Of Integer))
            If costTypes.Count + costKinds.Count > 0 Then
                text &= " AND (k.CostTypeID IN (" & Marks(costTypes.Count) & ") OR c.CostKindID IN (" & Marks(costKinds.Count) & "))"
                values.AddRange(costTypes.Concat(costKinds).Cast(Of Object))
            End If
            Dim payments As ILookup(Of Integer, DataRow) = Sql.Table(connectionString, "SELECT e.CostID, e.PayDate, e.AccountID, IFNULL(c.ID, 0) AS ChequeRow, c.Number, c.ChequeDate, c.VosoolDate, c.ReturnBackDate " &
                "FROM ExpensePaymentHistory e LEFT JOIN IssuedCheques c ON c.ID = e.ChequeID ORDER BY e.PayDate, e.ID").Rows.Cast(Of DataRow)().ToLookup(Function(row) DbInteger(row("CostID")))
            Dim result As DataTable = NewTable("Costs", "آی_دی", GetType(Integer), "CostId", GetType(Integer), "CostCode", GetType(Integer), "CostDate", GetType(String), "StartDate", GetType(String),
                                               "FinishDate", GetType(String), "CostTitle", GetType(String), "CostKind", GetType(String), "ContractorId", GetType(Integer), "Receiver", GetType(String),
                                               "CostAmount", GetType(Double), "CostRemain", GetType(Double), "ChequeNo", GetType(String), "ChequeDate", GetType(String), "InsertIModifyUser", GetType(String))
            For Each cost As DataRow In Sql.Table(connectionString, text & " ORDER BY c.CostDate, c.id", values.ToArray()).Rows
                Dim paid As List(Of DataRow) = payments(DbInteger(cost("id"))).ToList()
                Dim cheques As List(Of DataRow) = paid.Where(Function(row) DbInteger(row("ChequeRow")) > 0).ToList()
                Dim remain As Double = DbDouble(cost("Amount")) - DbDouble(cost("Paid"))
                If (paidStatus = PayStatus.NotPaid AndAlso remain <= 0) OrElse (paidStatus = PayStatus.Paid AndAlso remain > 0) OrElse (onlyWithCheque AndAlso cheques.Count = 0) Then Continue For
                If accountId > 0 AndAlso Not paid.Any(Function(row) DbInteger(row("AccountID")) = accountId) Then Continue For
                If paidFromDate <> "" OrElse paidToDate <> "" Then
                    If Not paid.Any(Function(row)
                                        Dim day As String = DayOf(DbString(row("PayDate")), DbInteger(row("ChequeRow")) > 0, DbString(row("ChequeDate")), DbString(row("VosoolDate")), DbString(row("ReturnBackDate")) <> "", basis)
                                        Return day IsNot Nothing AndAlso day >= paidFromDate AndAlso (paidToDate = "" OrElse day <= paidToDate)
                                    End Function) Then Continue For
                End If
                Dim title As String = If(withTopGroup AndAlso DbString(cost("TopGroup")) <> "", DbString(cost("TopGroup")) & " - ", "") &
                                      If(withGroup AndAlso DbString(cost("KindGroup")) <> "", DbString(cost("KindGroup")) & " - ", "") & DbString(cost("Title"))
                Dim cheque As DataRow = cheques.LastOrDefault()
                result.Rows.Add(cost("id"), cost("id"), cost("CostKindID"), cost("CostDate"), cost("StartDate"), cost("FinishDate"), title, cost("TypeTitle"), cost("Contractor"), cost("ContractorName"),
                                DbDouble(cost("Amount")), remain, If(cheque Is Nothing, "", DbString(cheque("Number"))), If(cheque Is Nothing, "", DbString(cheque("ChequeDate"))), cost("Writer"))
            Next
            If Not groupBy OrElse groupByType < 1 OrElse groupByType > 4 Then Return result
            Dim keyColumn As String = {"CostKind", "StartDate", "FinishDate", "CostTitle"}(groupByType - 1)
            Dim grouped As DataTable = result.Clone()
            For Each rows In result.Rows.Cast(Of DataRow)().GroupBy(Function(row) DbString(row(keyColumn)))
                Dim row As DataRow = grouped.Rows.Add(rows.First().ItemArray)
                row("CostAmount") = rows.Sum(Function(one) DbDouble(one("CostAmount")))
                row("CostRemain") = rows.Sum(Function(one) DbDouble(one("CostRemain")))
            Next
            Return grouped
        End Function

#End Region

    End Class

End Namespace
