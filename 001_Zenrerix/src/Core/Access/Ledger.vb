Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The money records that transfers, loans, extra transactions and bank fees are made of: a
    ''' cost, paid out of an account by a payment (ExpensePaymentHistory), and a due, received into
    ''' an account by a receipt (RecMoney with its RecMoneyDetails row). An account's balance counts
    ''' what its receipts bring in and its payments take out, with its transfers and extra
    ''' transactions. The kinds they are filed under are the system cost and dues kinds
    ''' Zenrerix.sql ships, found by title.
    ''' </summary>
    Friend NotInheritable Class Ledger

        Friend Const TransferKind As String = "انتقال بین حساب"
        Friend Const BankFeeKind As String = "کارمزد بانکی"
        Friend Const GrantedLoanKind As String = "وام پرداختی"
        Friend Const ReceivedLoanKind As String = "وام دریافتی"
        Friend Const ExtraWithdrawKind As String = "برداشت متفرقه"

        Friend Shared Function Today() As String
            Return PersianTools.GetPersianDate(Date.Now)
        End Function

        ''' <summary>
        ''' The id of the system cost kind with the title.
        ''' </summary>
        Friend Shared Function CostKind(ByVal title As String, ByVal connectionString As String) As Integer?
            Return Id(Sql.Scalar(connectionString, "SELECT Id FROM CostKind WHERE IsSystematic = 1 AND Title = ?", title))
        End Function

        ''' <summary>
        ''' The id of the system dues kind with the title.
        ''' </summary>
        Friend Shared Function DuesKind(ByVal title As String, ByVal connectionString As String) As Integer?
            Return Id(Sql.Scalar(connectionString, "SELECT Id FROM DuesKind WHERE IsSystematic = 1 AND Title = ?", title))
        End Function

        ''' <summary>
        ''' The id the value holds; 0, Nothing and DBNull are none.
        ''' </summary>
        Friend Shared Function Id(ByVal value As Object) As Integer?
            Dim read As Integer = DbInteger(value)
            If read = 0 Then Return Nothing
            Return read
        End Function

        ''' <summary>
        ''' The pay kind a payment or receipt holds (its number, or a PayMethods name).
        ''' </summary>
        Friend Shared Function PayKind(ByVal stored As String) As PayMethods
            If String.IsNullOrEmpty(stored) Then Return PayMethods.None
            Return CType([Enum].Parse(GetType(PayMethods), stored), PayMethods)
        End Function

        ''' <summary>
        ''' The person a write is recorded under, where the caller passes one by id.
        ''' </summary>
        Friend Shared Function PersonId(ByVal user As Object) As Integer?
            If IsNumeric(user) Then Return CInt(user)
            Return Nothing
        End Function

        ''' <summary>
        ''' The adapter with its transaction begun; the caller commits it.
        ''' </summary>
        Friend Shared Function Begin(ByVal connectionString As String) As DataAccessAdapter
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.StartTransaction(IsolationLevel.ReadCommitted, "Ledger")
            Return adapter
        End Function

        Friend Shared Function AddCost(ByVal adapter As DataAccessAdapter, ByVal kindId As Integer?, ByVal amount As Double, ByVal day As String, ByVal comment As String, ByVal contractorId As Integer?, ByVal userId As Integer) As CostEntity
            Dim cost As New CostEntity()
            cost.CostKindId = kindId
            cost.Amount = amount
            cost.CostDate = day
            cost.Comment = comment
            cost.Contractor = contractorId
            cost.MoneyT = 0
            cost.InsertDate = Today()
            cost.InsertPersonId = userId
            adapter.SaveEntity(cost, True)
            Return cost
        End Function

        ''' <summary>
        ''' Pays the amount of the cost out of the account, by the pay kind, and counts it as paid.
        ''' </summary>
        Friend Shared Function PayCost(ByVal adapter As DataAccessAdapter, ByVal cost As CostEntity, ByVal amount As Double, ByVal day As String, ByVal accountId As Integer?, ByVal payKind As PayMethods, ByVal referenceId As String, ByVal chequeId As Integer?, ByVal userId As Integer) As ExpensePaymentHistoryEntity
            Dim payment As New ExpensePaymentHistoryEntity()
            payment.CostId = cost.Id
            payment.Amount = amount
            payment.PayDate = day
            payment.AccountId = accountId
            payment.PayKind = CInt(payKind).ToString()
            payment.ReferenceId = referenceId
            payment.ChequeId = chequeId
            payment.Comment = cost.Comment
            payment.InsertDate = Today()
            payment.InsertPersonId = userId
            adapter.SaveEntity(payment, True)
            Recount(adapter, cost)
            Return payment
        End Function

        ''' <summary>
        ''' Sets the cost's MoneyT to the sum of its payments, and Paid and PaidDate from them.
        ''' </summary>
        Friend Shared Sub Recount(ByVal adapter As DataAccessAdapter, ByVal cost As CostEntity)
            Dim payments As EntityCollection(Of ExpensePaymentHistoryEntity) = Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.CostId = cost.Id)
            cost.MoneyT = payments.Sum(Function(payment) payment.Amount.GetValueOrDefault())
            cost.Paid = cost.MoneyT > 0 AndAlso cost.MoneyT >= cost.Amount.GetValueOrDefault()
            cost.PaidDate = payments.Select(Function(payment) payment.PayDate).Max()
            adapter.SaveEntity(cost)
        End Sub

        Friend Shared Function AddDue(ByVal adapter As DataAccessAdapter, ByVal kindId As Integer?, ByVal personId As Integer?, ByVal amount As Double, ByVal day As String, ByVal comments As String, ByVal userId As Integer) As DueEntity
            Dim due As New DueEntity()
            due.DuesKindId = kindId
            due.PersonId = personId
            due.Amount = amount
            due.PaidAmount = 0
            due.DuesDate = day
            due.Comments = comments
            due.IsSystematic = True
            due.InsertDate = Today()
            due.InsertPersonId = userId
            adapter.SaveEntity(due, True)
            Return due
        End Function

        ''' <summary>
        ''' A received cheque of the amount, to be the money of a receipt.
        ''' </summary>
        Friend Shared Function NewCheque(ByVal adapter As DataAccessAdapter, ByVal number As String, ByVal bank As String, ByVal branch As String, ByVal owner As String, ByVal chequeDate As String, ByVal amount As Double, ByVal userId As Integer) As ReceivedChequeEntity
            Dim cheque As New ReceivedChequeEntity()
            cheque.Number = number
            cheque.Bank = bank
            cheque.Branch = branch
            cheque.Owner = owner
            cheque.ChequeDate = chequeDate
            cheque.Amount = amount
            cheque.InsertDate = Today()
            cheque.InsertPersonId = userId
            adapter.SaveEntity(cheque, True)
            Return cheque
        End Function

        ''' <summary>
        ''' A receipt of the amount into the account from the payer, by the pay kind, with the
        ''' cheque that is its money; with a due, it is that due's payment.
        ''' </summary>
        Friend Shared Function Receive(ByVal adapter As DataAccessAdapter, ByVal due As DueEntity, ByVal payerId As Integer?, ByVal amount As Double, ByVal day As String, ByVal accountId As Integer?, ByVal payKind As PayMethods, ByVal referenceId As String, ByVal cheque As ReceivedChequeEntity, ByVal comment As String, ByVal userId As Integer, ByVal connectionString As String) As RecMoneyEntity
            Dim receipt As New RecMoneyEntity()
            receipt.ResidNo = Payments.NextReceiptNumber(adapter, userId)
            receipt.RecDate = day
            receipt.RealReceivedDate = day
            receipt.Amount = amount
            receipt.PayerId = payerId.GetValueOrDefault()
            receipt.AccountId = accountId
            receipt.PayKind = CInt(payKind).ToString()
            receipt.ReferenceId = referenceId
            receipt.Comment = comment
            receipt.InsertDate = Today()
            receipt.InsertPersonId = userId
            If cheque IsNot Nothing Then receipt.ChequeId = cheque.Id
            adapter.SaveEntity(receipt, True)
            If cheque IsNot Nothing Then
                cheque.RecId_ = receipt.Id
                adapter.SaveEntity(cheque)
            End If
            If due IsNot Nothing Then
                Dim detail As New RecMoneyDetailEntity()
                detail.RecMoneyId = receipt.Id
                detail.DuesId = due.Id
                detail.PartialAmount = amount
                detail.PayDate = day
                detail.InsertDate = Today()
                detail.InsertPersonId = userId
                adapter.SaveEntity(detail)
                SetDuePaid(adapter, due, due.PaidAmount.GetValueOrDefault() + amount, day)
            End If
            Return receipt
        End Function

        Friend Shared Sub SetDuePaid(ByVal adapter As DataAccessAdapter, ByVal due As DueEntity, ByVal paid As Double, ByVal day As String)
            due.PaidAmount = paid
            due.Paid = paid >= due.Amount.GetValueOrDefault()
            due.PaidDate = If(paid > 0, day, Nothing)
            adapter.SaveEntity(due)
        End Sub

        ''' <summary>
        ''' The cheques whose date (the field) is at most the days away or already past.
        ''' </summary>
        Friend Shared Function ChequesDueWithin(Of T As {EntityBase2, IEntity2})(ByVal chequeDate As EntityField2, ByVal days As Integer, ByVal connectionString As String) As EntityCollection(Of T)
            Dim cheques As New EntityCollection(Of T)()
            Dim filter As New RelationPredicateBucket()
            filter.PredicateExpression.Add(New FieldCompareValuePredicate(chequeDate, Nothing, ComparisonOperator.LesserEqual, PersianTools.GetPersianDate(Date.Now.AddDays(days))))
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntityCollection(cheques, filter)
            End Using
            Return cheques
        End Function

        ''' <summary>
        ''' Dates and describes the cost and the due anew.
        ''' </summary>
        Friend Shared Sub SetDateAndComment(ByVal adapter As DataAccessAdapter, ByVal costId As Integer?, ByVal dueId As Integer?, ByVal day As String, ByVal comment As String)
            Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(costId.GetValueOrDefault()))
            cost.CostDate = day
            cost.Comment = comment
            adapter.SaveEntity(cost)
            Dim due As DueEntity = Stored.Fetched(adapter, New DueEntity(dueId.GetValueOrDefault()))
            due.DuesDate = day
            due.Comments = comment
            adapter.SaveEntity(due)
        End Sub

        ''' <summary>
        ''' Deletes the cost with its payments.
        ''' </summary>
        Friend Shared Sub DeleteCost(ByVal adapter As DataAccessAdapter, ByVal costId As Integer?)
            If Not costId.HasValue Then Return
            For Each payment As ExpensePaymentHistoryEntity In Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.CostId = costId.Value)
                adapter.DeleteEntity(payment)
            Next
            adapter.DeleteEntity(New CostEntity(costId.Value))
        End Sub

        ''' <summary>
        ''' Deletes the due with its receipts.
        ''' </summary>
        Friend Shared Sub DeleteDue(ByVal adapter As DataAccessAdapter, ByVal dueId As Integer?)
            If Not dueId.HasValue Then Return
            For Each detail As RecMoneyDetailEntity In Stored.Collection(Of RecMoneyDetailEntity)(adapter, RecMoneyDetailFields.DuesId = dueId.Value)
                adapter.DeleteEntity(detail)
                If detail.RecMoneyId.HasValue Then DeleteReceipt(adapter, detail.RecMoneyId.Value)
            Next
            adapter.DeleteEntity(New DueEntity(dueId.Value))
        End Sub

        ''' <summary>
        ''' Deletes the receipt; the payments it was the money of keep no source.
        ''' </summary>
        Friend Shared Sub DeleteReceipt(ByVal adapter As DataAccessAdapter, ByVal receiptId As Integer)
            For Each payment As ExpensePaymentHistoryEntity In Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.RecMoneyId = receiptId)
                payment.RecMoneyId = Nothing
                adapter.SaveEntity(payment)
            Next
            adapter.DeleteEntity(New RecMoneyEntity(receiptId))
        End Sub

        ''' <summary>
        ''' The first payment of the cost, which holds how it was paid.
        ''' </summary>
        Friend Shared Function FirstPayment(ByVal adapter As DataAccessAdapter, ByVal costId As Integer?) As ExpensePaymentHistoryEntity
            If Not costId.HasValue Then Return Nothing
            Return Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.CostId = costId.Value).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The first receipt of the due.
        ''' </summary>
        Friend Shared Function FirstReceipt(ByVal adapter As DataAccessAdapter, ByVal dueId As Integer?) As RecMoneyEntity
            If Not dueId.HasValue Then Return Nothing
            Dim detail As RecMoneyDetailEntity = Stored.Collection(Of RecMoneyDetailEntity)(adapter, RecMoneyDetailFields.DuesId = dueId.Value).FirstOrDefault()
            If detail Is Nothing OrElse Not detail.RecMoneyId.HasValue Then Return Nothing
            Return Stored.Fetched(adapter, New RecMoneyEntity(detail.RecMoneyId.Value))
        End Function

    End Class

End Namespace
