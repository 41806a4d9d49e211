Imports System.Text.RegularExpressions
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The costs (Cost) and their payments (ExpensePaymentHistory). A cost's MoneyT is the sum of
    ''' its payments, and the cost is Paid once they reach its amount. An instance is a cost or a
    ''' payment being entered: the form sets its properties, then AddExpensePayment stores a new
    ''' cost with its first payment, or AddPayment a payment of the cost ID. Ids left at 0 are none.
    ''' </summary>
    Public Class CostsAndPayments

        Public Const MoreThanRemain As String = "The entered amount is bigger than the main cost amount. Please consider existing payments for current cost as well."
        Public Const WrongDate As String = "Persian Date format is incorrect"

        Public Property ID As Integer
        Public Property CostKindId As Integer
        Public Property Amount As Double
        Public Property CostDate As String = ""
        Public Property StartDate As String = ""
        Public Property FinishDate As String = ""
        Public Property CommentForExpense As String = ""
        Public Property GroupID As Integer
        Public Property GroupUsage As String = ""
        Public Property SubscriptionAmount As Double
        Public Property Branch As String = ""
        Public Property Contractor As Integer
        Public Property Project As Integer
        ''' <summary>
        ''' The assets the cost bought, each with its AssetTypeId, Count, Serial and Number.
        ''' </summary>
        Public Property Assets As IEnumerable

        Public Property PaidAmount As Double
        Public Property PaidDate As String = ""
        Public Property PayKind As PayMethods
        Public Property ReferenceID As String = ""
        Public Property CommentForPayment As String = ""
        Public Property AccountID As Integer
        Public Property ChequeID As Integer
        Public Property RecMoneyId As Integer
        Public Property AccountTransferId As Integer
        ''' <summary>
        ''' The first payment of those made together with this one.
        ''' </summary>
        Public Property TopId As Integer
        ''' <summary>
        ''' The bank's wage on the payment: a cost of its own in the group GroupID, of the cost kind
        ''' the KeyCostKindIdKarmozd setting names, paid with the payment.
        ''' </summary>
        Public Property WageAmount As Double

        ''' <summary>
        ''' Whether a cost of the same kind, amount, date and group is stored.
        ''' </summary>
        Public Function IsExistCost(ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Cost WHERE CostKindID = ? AND Amount = ? AND CostDate = ? AND GroupID = ?", CostKindId, Amount, CostDate, GroupID)) > 0
        End Function

        ''' <summary>
        ''' Stores the cost with the assets it bought and, when PaidAmount is above 0, its payment.
        ''' Returns the cost's id, which ID then holds.
        ''' </summary>
        Public Function AddExpensePayment(ByVal userId As Integer, ByVal connectionString As String) As Integer
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cost As New CostEntity With {.CostKindId = Ledger.Id(CostKindId), .Amount = Amount, .CostDate = CostDate, .StartDate = StartDate, .FinishDate = FinishDate,
                    .Comment = CommentForExpense, .GroupId = GroupID, .GroupUsage = GroupUsage, .Subscription = SubscriptionAmount, .Branch = Branch,
                    .Contractor = Ledger.Id(Contractor), .ProjectId = Ledger.Id(Project), .MoneyT = 0, .InsertPersonId = userId}
                adapter.SaveEntity(cost)
                ID = cost.Id
                For Each bought As Object In If(Assets, New Object() {})
                    Dim asset As New AssetEntity With {.AssetTypeId = CInt(bought.AssetTypeId), .GroupId = GroupID, .CountAmount = CDbl(bought.Count), .InsertPersonId = userId}
                    adapter.SaveEntity(asset)
                    Dim serial As AssetSerialEntity = Nothing
                    If CStr(bought.Serial) & CStr(bought.Number) <> "" Then
                        serial = New AssetSerialEntity With {.AssetId = asset.Id, .SerialNumber = CStr(bought.Serial), .AssetNumber = CStr(bought.Number), .InsertPersonId = userId}
                        adapter.SaveEntity(serial)
                    End If
                    adapter.SaveEntity(New AssetHistoryEntity With {.AssetId = asset.Id, .AssetserialId = If(serial Is Nothing, Nothing, CType(serial.Id, Integer?)), .CostId = cost.Id,
                                                                   .Action = AssetActions.Add.ToString(), .ActionDate = CostDate, .CountAmount = asset.CountAmount, .InsertPersonId = userId})
                Next
                If PaidAmount > 0 Then Pay(adapter, cost, userId)
                adapter.Commit()
                Return ID
            End Using
        End Function

        ''' <summary>
        ''' Stores a payment of PaidAmount on the cost ID, which may not pay more than the cost has
        ''' left. Returns the payment's id.
        ''' </summary>
        Public Function AddPayment(ByVal userId As Integer, ByVal connectionString As String) As Integer
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim paymentId As Integer = Pay(adapter, Stored.Fetched(adapter, New CostEntity(ID)), userId)
                adapter.Commit()
                Return paymentId
            End Using
        End Function

        Private Function Pay(ByVal adapter As DataAccessAdapter, ByVal cost As CostEntity, ByVal userId As Integer) As Integer
            If PaidAmount > cost.Amount.GetValueOrDefault() - cost.MoneyT.GetValueOrDefault() Then Throw New Exception(MoreThanRemain)
            Dim payment As New ExpensePaymentHistoryEntity With {.CostId = cost.Id, .PayDate = PaidDate, .Amount = PaidAmount, .PayKind = CInt(PayKind).ToString(), .ReferenceId = ReferenceID,
                .Comment = CommentForPayment, .AccountId = Ledger.Id(AccountID), .ChequeId = Ledger.Id(ChequeID), .RecMoneyId = Ledger.Id(RecMoneyId), .AccountTransferId = Ledger.Id(AccountTransferId),
                .TopId = Ledger.Id(TopId), .InsertPersonId = userId}
            adapter.SaveEntity(payment)
            Ledger.Recount(adapter, cost)
            If WageAmount > 0 Then
                Dim wageKind As SettingEntity = Stored.Collection(Of SettingEntity)(adapter, SettingFields.Variable = "KeyCostKindIdKarmozd").FirstOrDefault()
                Dim wage As New CostEntity With {.CostKindId = If(wageKind IsNot Nothing AndAlso Val(wageKind.Vvalue) > 0, CInt(Val(wageKind.Vvalue)), CType(Nothing, Integer?)),
                                                 .Amount = WageAmount, .CostDate = PaidDate, .Comment = CommentForPayment, .GroupId = GroupID, .MoneyT = 0, .InsertPersonId = userId}
                adapter.SaveEntity(wage)
                adapter.SaveEntity(New ExpensePaymentHistoryEntity With {.CostId = wage.Id, .PayDate = PaidDate, .Amount = WageAmount, .PayKind = payment.PayKind, .ReferenceId = ReferenceID,
                                                                        .AccountId = payment.AccountId, .TopId = payment.Id, .InsertPersonId = userId})
                Ledger.Recount(adapter, wage)
            End If
            Return payment.Id
        End Function

        Public Shared Function GetCostEntity(ByVal costId As Integer, ByVal connectionString As String) As CostEntity
            Return Stored.Fetched(New CostEntity(costId), connectionString)
        End Function

        Public Shared Function GetPayment(ByVal paymentId As Integer, ByVal connectionString As String) As ExpensePaymentHistoryEntity
            Return Stored.Fetched(New ExpensePaymentHistoryEntity(paymentId), connectionString)
        End Function

        ''' <summary>
        ''' The number of costs stored.
        ''' </summary>
        Public Shared Function GetCount(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Cost"))
        End Function

        ''' <summary>
        ''' Changes a payment: its account, comment, date, pay kind (a PayMethods name), reference and
        ''' sources, and its amount unless that is below 0; the cost's paid sum follows.
        ''' </summary>
        Public Shared Sub EditPayment(ByVal paymentId As Integer, ByVal accountId As Integer, ByVal comment As String, ByVal payDate As String, ByVal payKind As String, ByVal referenceId As String, ByVal userId As Integer, ByVal connectionString As String,
                                      ByVal amount As Double, ByVal toCredit As Boolean, ByVal recMoneyId As Integer, ByVal accountTransferId As Integer)
            If Not Regex.IsMatch(If(payDate, ""), "^\d{4}/\d{2}/\d{2}$") Then Throw New Exception(WrongDate)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim payment As ExpensePaymentHistoryEntity = Stored.Fetched(adapter, New ExpensePaymentHistoryEntity(paymentId))
                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(payment.CostId.GetValueOrDefault()))
                If amount >= 0 Then
                    If amount > cost.Amount.GetValueOrDefault() - cost.MoneyT.GetValueOrDefault() + payment.Amount.GetValueOrDefault() Then Throw New Exception(MoreThanRemain)
                    payment.Amount = amount
                End If
                payment.AccountId = Ledger.Id(accountId)
                payment.Comment = comment
                payment.PayDate = payDate
                payment.PayKind = CInt([Enum].Parse(GetType(PayMethods), payKind)).ToString()
                payment.ReferenceId = referenceId
                payment.ToCredit = toCredit
                payment.RecMoneyId = Ledger.Id(recMoneyId)
                payment.AccountTransferId = Ledger.Id(accountTransferId)
                payment.UpdatePersonId = userId
                adapter.SaveEntity(payment)
                Ledger.Recount(adapter, cost)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the payment; the cost's paid sum follows.
        ''' </summary>
        Public Shared Sub DeletePayment(ByVal paymentId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim payment As ExpensePaymentHistoryEntity = Stored.Fetched(adapter, New ExpensePaymentHistoryEntity(paymentId))
                adapter.DeleteEntity(payment)
                Dim cost As New CostEntity(payment.CostId.GetValueOrDefault())
                If adapter.FetchEntity(cost) Then Ledger.Recount(adapter, cost)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the cost with its payments, its units' usages and its recorded portions. The
        ''' folder is the program's.
        ''' </summary>
        Public Shared Function DeleteCost(ByVal costId As Integer, ByVal folder As String, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            For Each table As String In {"ExpensePaymentHistory", "ExpenseUnitUsageHistory", "ExpenseUnitPortionBasedOnParameters"}
                Sql.Execute(connectionString, "DELETE FROM " & table & " WHERE CostID = ?", costId)
            Next
            Return Sql.Execute(connectionString, "DELETE FROM Cost WHERE id = ?", costId) > 0
        End Function

        ''' <summary>
        ''' Stores the changes of the costs (CostEntity objects made with their ids); each is Paid
        ''' once its payments reach its amount.
        ''' </summary>
        Public Shared Sub BatchUpdate(ByVal costs As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            For Each cost As CostEntity In costs
                Stored.Save(cost, userId, connectionString, True)
                Sql.Execute(connectionString, "UPDATE Cost SET Paid = (IFNULL(MoneyT, 0) > 0 AND IFNULL(MoneyT, 0) >= IFNULL(Amount, 0)) WHERE id = ?", cost.Id)
            Next
        End Sub

        ''' <summary>
        ''' Stores the new costs (CostEntity objects).
        ''' </summary>
        Public Shared Sub BatchInsert(ByVal costs As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            For Each cost As CostEntity In costs
                Stored.Save(cost, userId, connectionString)
            Next
        End Sub

        Public Shared Function IsProjectRelatedWithCost(ByVal projectId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Cost WHERE ProjectID = ?", projectId)) > 0
        End Function

        ''' <summary>
        ''' Whether the cost is the cost of an account transfer.
        ''' </summary>
        Public Shared Function IsForAccountTransfer(ByVal costId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM AccountTransfer WHERE CostID = ?", costId)) > 0
        End Function

        ''' <summary>
        ''' Whether dues were made from the cost.
        ''' </summary>
        Public Shared Function IncludedInCharges(ByVal costId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Dues WHERE CostID = ?", costId)) > 0
        End Function

        ''' <summary>
        ''' The id of a payment that bartered the cost against a loan (paid by credit transfer), or 0.
        ''' </summary>
        Public Shared Function BarteredCost(ByVal costId As Integer, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT IFNULL(MIN(ID), 0) FROM ExpensePaymentHistory WHERE CostID = ? AND PayKind = ?", costId, CInt(PayMethods.CreditTransfer).ToString()))
        End Function

        ''' <summary>
        ''' The cost of the payment when the payment is a barter (paid by credit transfer), or 0.
        ''' </summary>
        Public Shared Function BarteredCostPayment(ByVal paymentId As Integer, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT IFNULL(MAX(CostID), 0) FROM ExpensePaymentHistory WHERE ID = ? AND PayKind = ?", paymentId, CInt(PayMethods.CreditTransfer).ToString()))
        End Function

        ''' <summary>
        ''' Marks the cost divided (by the system when bySystem) today, with the description, and
        ''' records each unit's portion of it: the dues made from it.
        ''' </summary>
        Public Shared Sub SetDevided(ByVal costId As Integer, ByVal bySystem As Boolean, ByVal description As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE Cost SET Divided = 1, DividedBySystem = ?, DivisionDate = ?, DivisionDescription = ?, UpdatePersonID = ? WHERE id = ?",
                        bySystem, PersianTools.GetPersianDate(Now), description, userId, costId)
            Sql.Execute(connectionString, "INSERT INTO ExpenseUnitPortionBasedOnParameters (CostID, Amount, UnitIDNew, PersonID, DuesID, InsertPersonID) " &
                        "SELECT CostID, Amount, UnitIDNew, PersonID, Id, ? FROM Dues d WHERE CostID = ? AND NOT EXISTS (SELECT 1 FROM ExpenseUnitPortionBasedOnParameters p WHERE p.DuesID = d.Id)",
                        userId, costId)
        End Sub

        ''' <summary>
        ''' Lowers the cost by the discount, which may not be less than what the cost has left to pay.
        ''' What its payments then pay beyond the cost becomes a due of the cost's contractor to the
        ''' building. Returns the ids of the dues made.
        ''' </summary>
        Public Shared Function SetDiscount(ByVal costId As Integer, ByVal discount As Double, ByVal userId As Integer, ByVal connectionString As String) As List(Of Integer)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(costId))
                If discount < cost.Amount.GetValueOrDefault() - cost.MoneyT.GetValueOrDefault() Then Throw New Exception(MoreThanRemain)
                cost.Amount = cost.Amount.GetValueOrDefault() - discount
                cost.UpdatePersonId = userId
                Ledger.Recount(adapter, cost)
                Dim dues As New List(Of Integer)
                Dim overpaid As Double = cost.MoneyT.GetValueOrDefault() - cost.Amount.GetValueOrDefault()
                If overpaid > 0 AndAlso cost.Contractor.HasValue Then
                    Dim due As New DueEntity With {.PersonId = cost.Contractor, .Amount = overpaid, .PaidAmount = 0, .DuesDate = PersianTools.GetPersianDate(Now), .CostId = costId,
                                                   .GroupId = cost.GroupId, .IsSystematic = True, .Comments = cost.Comment, .InsertPersonId = userId}
                    adapter.SaveEntity(due)
                    dues.Add(due.Id)
                End If
                adapter.Commit()
                Return dues
            End Using
        End Function

        Private Const PaymentColumns As String = "e.ID AS Id, e.CostID AS CostId, e.PayDate AS [Date], e.PayDate, e.Amount, e.PayKind AS KindString, e.PayKind AS PayMethod, e.ReferenceID AS ReferenceId, " &
            "e.ReferenceID AS RefNo, e.AccountID AS AccountId, e.ChequeID AS PaymentCardId, e.ChequeID, e.Comment, e.RecMoneyID AS ReceiveMoneyCostId, e.RecMoneyID, " &
            "e.AccountTransferID AS AccountTo, e.AccountTransferID, e.TopID, e.ToCredit"

        ''' <summary>
        ''' The cost's payments, oldest first.
        ''' </summary>
        Public Shared Function GetExpensePaymentHistory(ByVal costId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT " & PaymentColumns & " FROM ExpensePaymentHistory e WHERE e.CostID = ? ORDER BY e.PayDate, e.ID", costId)
        End Function

        ''' <summary>
        ''' The payments (of the cost, and of those paid from the account transfer, when above 0)
        ''' with their cost and the receipt that was their money (SourceID); IsExpense is 1. The cost
        ''' kind, amount and comment are also under the names the lists read, with the account paid
        ''' from (AccountName) and who recorded it (UserName).
        ''' </summary>
        Public Shared Function GetExpensePaymentHistoryWithAssosiatedMoneySource(ByVal connectionString As String, ByVal costId As Integer, ByVal accountTransferId As Integer) As DataTable
            Return Sql.Table(connectionString,
                "SELECT " & PaymentColumns & ", 1 AS IsExpense, e.RecMoneyID AS SourceID, c.CostDate, c.Amount AS CostAmount, IFNULL(k.Title, '') AS CostKindTitle, " &
                "IFNULL(k.Title, '') AS CostTitle, IFNULL(k.Title, '') AS CostType, k.TopGroup AS CostGroup, k.""Group"" AS CostGroupDescription, e.Amount AS ExpenseValue, " &
                "e.Comment AS ExpenseComment, IFNULL(a.Name, '') AS AccountName, IFNULL(p.Name, '') AS UserName " &
                "FROM ExpensePaymentHistory e INNER JOIN Cost c ON c.id = e.CostID LEFT JOIN CostKind k ON k.Id = c.CostKindID " &
                "LEFT JOIN Accounts a ON a.ID = e.AccountID LEFT JOIN Persons p ON p.ID = e.InsertPersonID " &
                "WHERE (? = 0 OR e.CostID = ?) AND (? = 0 OR e.AccountTransferID = ?) ORDER BY e.PayDate, e.ID",
                costId, costId, accountTransferId, accountTransferId)
        End Function

        ''' <summary>
        ''' The costs, oldest first, under the names the lists read. Empty lists and 0 or "" select
        ''' all: the groups and kinds listed, the contractor (personId) and group, the cost dates
        ''' from and to. Systematic kinds only with showSystematics, only costs not paid in full with
        ''' onlyNotPaid, and the division status: divided (Divided), not paid in full (OnlyHaveNotPaid),
        ''' with an end of period (CalculateWithEndPeriod), or any (the costs a unit's readings are
        ''' entered for, DividedToUnits, whether divided yet or not).
        ''' </summary>
        Public Shared Function GetCosts(ByVal groupIds As List(Of Integer), ByVal costKindIds As List(Of Integer), ByVal connectionString As String, ByVal showSystematics As Boolean, ByVal onlyNotPaid As Boolean,
                                        ByVal personId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal groupId As Integer, ByVal status As DivisionStatus) As DataTable
            Dim values As New List(Of Object)
            Dim where As String = "WHERE (? = 1 OR IFNULL(k.IsSystematic, 0) = 0) AND (? = 0 OR c.Paid = 0) AND (? = 0 OR c.Contractor = ?) AND (? = '' OR c.CostDate >= ?) AND (? = '' OR c.CostDate <= ?) AND (? = 0 OR c.GroupID = ?)"
            values.AddRange({showSystematics, onlyNotPaid, personId, personId, If(fromDate, ""), If(fromDate, ""), If(toDate, ""), If(toDate, ""), groupId, groupId})
            If groupIds.Count > 0 Then where &= " AND c.GroupID IN (" & Marks(groupIds.Count) & ")" : values.AddRange(groupIds.Cast(Of Object))
            If costKindIds.Count > 0 Then where &= " AND c.CostKindID IN (" & Marks(costKindIds.Count) & ")" : values.AddRange(costKindIds.Cast(Of Object))
            Select Case status
                Case DivisionStatus.Divided : where &= " AND c.Divided = 1"
                Case DivisionStatus.OnlyHaveNotPaid : where &= " AND c.Paid = 0"
                Case DivisionStatus.CalculateWithEndPeriod : where &= " AND IFNULL(c.FinishDate, '') <> ''"
            End Select
            Return Sql.Table(connectionString,
                "SELECT c.id AS ID, c.id AS ExpID, c.id AS CostId, c.id AS [شناسه], c.CostKindID AS KindId, IFNULL(k.Title, '') AS TypeId, c.CostKindID AS CostKindId, " &
                "IFNULL(k.Title, '') AS ExpName, IFNULL(k.Title, '') AS CostsChapterTitle, k.TopGroup AS KindTopGroup, k.[Group] AS KindExpenseGroup, k.IsSystematic, " &
                "c.Amount, c.Amount AS [مبلغ], c.Amount AS Costs, c.Paid AS IsPayed, IFNULL(c.MoneyT, 0.0) AS PayedValue, IFNULL(c.MoneyT, 0.0) AS [پرداخت شده], " &
                "IFNULL(c.MoneyT, 0.0) AS Payments, IFNULL(c.Amount, 0.0) - IFNULL(c.MoneyT, 0.0) AS [باقیمانده], c.CostDate, c.CostDate AS YearMonthString, c.CostDate AS [تاریخ], " &
                "substr(c.CostDate, 1, 7) AS [شناسه سال و ماه], c.StartDate, c.StartDate AS StartDateSh, c.FinishDate, c.FinishDate AS FinishDateSh, c.FinishDate AS [شناسه تاریخ], " &
                "c.Comment, c.Comment AS [توضیح], c.GroupID AS GroupId, c.GroupUsage, c.GroupUsage AS [نوع مصرف گروه], c.Subscription AS SubscriptionAmount, c.PaidDate AS PaymentDateSh, " &
                "c.Contractor AS Payee, c.Contractor AS PersonID, c.ProjectID AS ProjectId, c.Divided AS IsDivided, c.Divided AS DividedExpense, c.DivisionDate AS DevideDateString, " &
                "c.DividedBySystem AS IsDevidedToUnit, c.DividedBySystem AS IsInjulusGenerated, c.DivisionDescription AS DevideReason, c.ContractID AS ContractId, c.Branch AS BranchTitle, " &
                "EXISTS (SELECT 1 FROM ExpensePaymentHistory e WHERE e.CostID = c.id AND e.PayKind = '" & CInt(PayMethods.CreditTransfer) & "') AS IsTahator " &
                "FROM Cost c LEFT JOIN CostKind k ON k.Id = c.CostKindID " & where & " ORDER BY c.CostDate, c.id", values.ToArray())
        End Function

    End Class

End Namespace
