Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Loans the building grants. A loan is a cost paid out of an account to the person (its
    ''' CostID) and the person's due of the amount to return (its DuesID), which the person's
    ''' receipts pay off by instalments. A barter pays it off with a cost the building owes the
    ''' person instead.
    ''' </summary>
    Public Class GrantedLoans

        ''' <summary>
        ''' The message of the refusal to delete a loan that has been partly returned.
        ''' </summary>
        Public Const InUse As String = "ReferenceInForce"
        ''' <summary>
        ''' The message of the refusal to barter more than the cost has left to pay.
        ''' </summary>
        Public Const MoreThanCostRemain As String = "مبلغ تهاتر از مانده هزینه بیشتر است"
        ''' <summary>
        ''' The message of the refusal to barter more than the loan has left to return.
        ''' </summary>
        Public Const MoreThanLoanRemain As String = "مبلغ تهاتر از مانده وام بیشتر است"

        ''' <summary>
        ''' The loans (of the person, or all for 0): what is to be returned (ReturnedAmount, also
        ''' DebtRemain) and what has been (RefundedAmount); only those not yet returned in full
        ''' when onlyNotRefunded is set.
        ''' </summary>
        Public Shared Function List(ByVal onlyNotRefunded As Boolean, ByVal connectionString As String, ByVal personId As Integer) As DataTable
            Return Sql.Table(connectionString,
                "SELECT * FROM (SELECT l.ID AS Id, l.PersonID, p.Name AS PersonName, l.Amount, l.ReturnedAmount, l.ReturnedAmount AS DebtRemain, " & Refunded & " AS RefundedAmount, " &
                "l.LoanDate, l.LoanDate AS DateString, l.LoanDate AS PersianDate, l.CostID AS CostId, l.CostID AS SourceCostId, l.DuesID AS DuesId, l.DuesID AS DuesCostId, l.Description " &
                "FROM GrantedLoans l LEFT JOIN Persons p ON p.ID = l.PersonID) " &
                "WHERE (? = 0 OR PersonID = ?) AND (? = 0 OR RefundedAmount < ReturnedAmount) ORDER BY LoanDate, Id",
                personId, personId, If(onlyNotRefunded, 1, 0))
        End Function

        ' What the receipts not cancelled have paid of the loan l's due.
        Private Const Refunded As String = "IFNULL((SELECT SUM(d.PartialAmount) FROM RecMoneyDetails d INNER JOIN RecMoney r ON r.ID = d.RecMoneyID WHERE d.DuesID = l.DuesID AND d.IsCanceled = 0 AND r.isCancel = 0), 0)"

        Public Shared Sub Insert(ByVal loan As GrantedLoan, ByVal userId As Integer, ByVal connectionString As String)
            Dim costKind As Integer? = Ledger.CostKind(Ledger.GrantedLoanKind, connectionString)
            Dim duesKind As Integer? = Ledger.DuesKind(Ledger.GrantedLoanKind, connectionString)
            Dim feeKind As Integer? = Ledger.CostKind(Ledger.BankFeeKind, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cost As CostEntity = Ledger.AddCost(adapter, costKind, loan.Amount, loan.LoanDate, loan.Description, loan.PersonID, userId)
                Ledger.PayCost(adapter, cost, loan.Amount, loan.LoanDate, loan.AccountId, loan.PayKind, loan.RefNumber, Ledger.Id(loan.ChequeId), userId)
                Dim due As DueEntity = Ledger.AddDue(adapter, duesKind, loan.PersonID, loan.ReturnedAmount, loan.LoanDate, loan.Description, userId)
                Dim entity As New GrantedLoanEntity()
                entity.PersonId = loan.PersonID
                entity.Amount = loan.Amount
                entity.ReturnedAmount = loan.ReturnedAmount
                entity.LoanDate = loan.LoanDate
                entity.Description = loan.Description
                entity.CostId = cost.Id
                entity.DuesId = due.Id
                entity.InsertDate = Ledger.Today()
                entity.InsertPersonId = If(loan.CreatorID > 0, loan.CreatorID, userId)
                adapter.SaveEntity(entity)
                If loan.WageAmount > 0 Then
                    Dim fee As CostEntity = Ledger.AddCost(adapter, feeKind, loan.WageAmount, loan.LoanDate, loan.Description, Nothing, userId)
                    Ledger.PayCost(adapter, fee, loan.WageAmount, loan.LoanDate, loan.AccountId, loan.PayKind, loan.RefNumber, Nothing, userId)
                End If
                adapter.Commit()
            End Using
        End Sub

        Public Shared Function [Get](ByVal loanId As Integer, ByVal connectionString As String) As GrantedLoan
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New GrantedLoanEntity(loanId)
                adapter.FetchEntity(entity)
                Dim loan As New GrantedLoan()
                loan.Id = entity.Id
                loan.PersonID = entity.PersonId.GetValueOrDefault()
                loan.Amount = entity.Amount.GetValueOrDefault()
                loan.ReturnedAmount = entity.ReturnedAmount.GetValueOrDefault()
                loan.LoanDate = entity.LoanDate
                loan.Description = entity.Description
                loan.CreatorID = entity.InsertPersonId.GetValueOrDefault()
                Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, entity.CostId)
                If payment IsNot Nothing Then
                    loan.AccountId = payment.AccountId.GetValueOrDefault()
                    loan.PayKind = Ledger.PayKind(payment.PayKind)
                    loan.ChequeId = payment.ChequeId.GetValueOrDefault()
                    loan.RefNumber = payment.ReferenceId
                End If
                Return loan
            End Using
        End Function

        ''' <summary>
        ''' Stores the loan's date, description and the account it was paid out of.
        ''' </summary>
        Public Shared Sub Edit(ByVal loan As GrantedLoan, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New GrantedLoanEntity(loan.Id)
                adapter.FetchEntity(entity)
                entity.LoanDate = loan.LoanDate
                entity.Description = loan.Description
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = userId
                adapter.SaveEntity(entity)
                Ledger.SetDateAndComment(adapter, entity.CostId, entity.DuesId, loan.LoanDate, loan.Description)
                Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, entity.CostId)
                If payment IsNot Nothing Then
                    payment.PayDate = loan.LoanDate
                    payment.AccountId = Ledger.Id(loan.AccountId)
                    payment.Comment = loan.Description
                    adapter.SaveEntity(payment)
                End If
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the loan with its cost and due, unless some of it has been returned.
        ''' </summary>
        Public Shared Sub Delete(ByVal loanId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            If CDbl(Sql.Scalar(connectionString, "SELECT " & Refunded & " FROM GrantedLoans l WHERE l.ID = ?", loanId)) > 0 Then Throw New Exception(InUse)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New GrantedLoanEntity(loanId)
                adapter.FetchEntity(entity)
                Ledger.DeleteCost(adapter, entity.CostId)
                Ledger.DeleteDue(adapter, entity.DuesId)
                adapter.DeleteEntity(entity)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Returns the amount of the loan by paying it of the cost the building owes the person:
        ''' the cost is paid and the loan's due received by the amount, with no account.
        ''' </summary>
        Public Shared Sub Barter(ByVal loanId As Integer, ByVal costId As Integer, ByVal amount As Double, ByVal barterDate As String, ByVal description As String, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New GrantedLoanEntity(loanId)
                adapter.FetchEntity(entity)
                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(costId))
                Dim due As DueEntity = Stored.Fetched(adapter, New DueEntity(entity.DuesId.GetValueOrDefault()))
                If amount > cost.Amount.GetValueOrDefault() - cost.MoneyT.GetValueOrDefault() Then Throw New Exception(MoreThanCostRemain)
                If amount > due.Amount.GetValueOrDefault() - due.PaidAmount.GetValueOrDefault() Then Throw New Exception(MoreThanLoanRemain)
                Dim payment As ExpensePaymentHistoryEntity = Ledger.PayCost(adapter, cost, amount, barterDate, Nothing, PayMethods.CreditTransfer, "", Nothing, userId)
                payment.Comment = description
                adapter.SaveEntity(payment)
                Ledger.Receive(adapter, due, entity.PersonId, amount, barterDate, Nothing, PayMethods.CreditTransfer, "", Nothing, description, userId, connectionString)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The loan whose due this is; 0 for none.
        ''' </summary>
        Public Shared Function GetLoanOfDues(ByVal duesId As Integer, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT IFNULL(MAX(ID), 0) FROM GrantedLoans WHERE DuesID = ?", duesId))
        End Function

    End Class

End Namespace
