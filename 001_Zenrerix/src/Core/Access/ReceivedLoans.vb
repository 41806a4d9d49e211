Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Loans the building receives. A loan is the lender's due received into an account (its
    ''' DuesID, with the receipt's cheque) and the cost of returning it to the lender (its CostID),
    ''' which the building's payments pay off by instalments.
    ''' </summary>
    Public Class ReceivedLoans

        ''' <summary>
        ''' The message of the refusal to delete a loan that has been partly returned.
        ''' </summary>
        Public Const InUse As String = "ReferenceInForce"

        ''' <summary>
        ''' The loans with what is to be returned (ReturnedAmount) and what has been
        ''' (RefundedAmount); only those not yet returned in full when onlyNotRefunded is set.
        ''' </summary>
        Public Shared Function List(ByVal onlyNotRefunded As Boolean, ByVal connectionString As String) As DataTable
            ' The inner select exists so the outer WHERE can filter on the RefundedAmount alias.
            ' The single parameter is 1 or 0 and turns that filter on or off. For example, a loan
            ' with ReturnedAmount 1,000,000 whose cost payments sum to 400,000 stays listed when
            ' onlyNotRefunded is set, and drops out once they reach 1,000,000.
            Return Sql.Table(connectionString,
                "SELECT * FROM (SELECT l.ID AS Id, l.PersonID, p.Name AS PersonName, l.Amount, l.ReturnedAmount, " & Refunded & " AS RefundedAmount, l.LoanDate, l.CostID AS CostId, l.DuesID AS DuesId, l.Description " &
                "FROM ReceivedLoans l LEFT JOIN Persons p ON p.ID = l.PersonID) WHERE ? = 0 OR RefundedAmount < ReturnedAmount ORDER BY LoanDate, Id",
                If(onlyNotRefunded, 1, 0))
        End Function

        ' What the payments of the loan l's cost have returned.
        Private Const Refunded As String = "IFNULL((SELECT SUM(Amount) FROM ExpensePaymentHistory WHERE CostID = l.CostID), 0)"

        ''' <summary>
        ''' The loan becomes a due and its receipt for Amount, plus a cost for ReturnedAmount, all
        ''' saved in one adapter and committed once at the end. The cost and due kinds are read
        ''' first, by connection string, before that adapter opens.
        ''' </summary>
        Public Shared Sub Insert(ByVal loan As ReceivedLoan, ByVal userId As Integer, ByVal connectionString As String)
            Dim costKind As Integer? = Ledger.CostKind(Ledger.ReceivedLoanKind, connectionString)
            Dim duesKind As Integer? = Ledger.DuesKind(Ledger.ReceivedLoanKind, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cheque As ReceivedChequeEntity = Nothing
                ' A cheque record is made only for the cheque pay kind; for any other kind Receive
                ' gets Nothing and uses the reference number.
                If loan.PayKind = PayMethods.Cheque Then
                    cheque = Ledger.NewCheque(adapter, loan.ChequeNumber, loan.ChequeBankName, loan.ChequeBankBranch, loan.ChequeAccountName, loan.ChequeDate, loan.Amount, userId)
                End If
                ' The due is created before Receive because Receive takes it and settles it with
                ' the money received into loan.AccountId.
                Dim due As DueEntity = Ledger.AddDue(adapter, duesKind, loan.PersonID, loan.Amount, loan.LoanDate, loan.Description, userId)
                Ledger.Receive(adapter, due, loan.PersonID, loan.Amount, loan.LoanDate, loan.AccountId, loan.PayKind, loan.RefNumber, cheque, loan.Description, userId, connectionString)
                ' The cost uses ReturnedAmount, not Amount, so the two may differ. For example, a
                ' loan of 1,000,000 to be repaid as 1,100,000 gives a due of 1,000,000 and a cost
                ' of 1,100,000.
                Dim cost As CostEntity = Ledger.AddCost(adapter, costKind, loan.ReturnedAmount, loan.LoanDate, loan.Description, loan.PersonID, userId)
                Dim entity As New ReceivedLoanEntity()
                entity.PersonId = loan.PersonID
                entity.Amount = loan.Amount
                entity.ReturnedAmount = loan.ReturnedAmount
                entity.LoanDate = loan.LoanDate
                entity.Description = loan.Description
                ' The cost and due are saved before the loan row so their ids exist; Get, Edit and
                ' Delete find them again through these ids.
                entity.CostId = cost.Id
                entity.DuesId = due.Id
                entity.InsertDate = Ledger.Today()
                ' A positive CreatorID keeps the creator the caller gives; otherwise the current
                ' user counts as the creator.
                entity.InsertPersonId = If(loan.CreatorID > 0, loan.CreatorID, userId)
                adapter.SaveEntity(entity)
                ' Nothing is committed until every record above has been saved.
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Nulls in the loan row come back as 0. The account, pay kind, reference and cheque are
        ''' not stored on the loan; they are read from the first receipt of its due. Without such a
        ''' receipt they keep their defaults.
        ''' </summary>
        Public Shared Function [Get](ByVal loanId As Integer, ByVal connectionString As String) As ReceivedLoan
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New ReceivedLoanEntity(loanId)
                adapter.FetchEntity(entity)
                Dim loan As New ReceivedLoan()
                loan.Id = entity.Id
                loan.PersonID = entity.PersonId.GetValueOrDefault()
                loan.Amount = entity.Amount.GetValueOrDefault()
                loan.ReturnedAmount = entity.ReturnedAmount.GetValueOrDefault()
                loan.LoanDate = entity.LoanDate
                loan.Description = entity.Description
                loan.CreatorID = entity.InsertPersonId.GetValueOrDefault()
                Dim receipt As RecMoneyEntity = Ledger.FirstReceipt(adapter, entity.DuesId)
                If receipt IsNot Nothing Then
                    loan.AccountId = receipt.AccountId.GetValueOrDefault()
                    loan.PayKind = Ledger.PayKind(receipt.PayKind)
                    loan.RefNumber = receipt.ReferenceId
                    ' The cheque fields are filled only when the receipt was paid by cheque.
                    If receipt.ChequeId.HasValue Then
                        Dim cheque As New ReceivedChequeEntity(receipt.ChequeId.Value)
                        adapter.FetchEntity(cheque)
                        loan.ChequeNumber = cheque.Number
                        loan.ChequeBankName = cheque.Bank
                        loan.ChequeBankBranch = cheque.Branch
                        loan.ChequeAccountName = cheque.Owner
                        loan.ChequeDate = cheque.ChequeDate
                    End If
                End If
                Return loan
            End Using
        End Function

        ''' <summary>
        ''' Stores the loan's date, description and the account it was received into.
        ''' </summary>
        Public Shared Sub Edit(ByVal loan As ReceivedLoan, ByVal user As Object, ByVal connectionString As String)
            ' Only the date, description and account change; the amounts, person and pay kind stay
            ' as stored.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ReceivedLoanEntity(loan.Id)
                adapter.FetchEntity(entity)
                entity.LoanDate = loan.LoanDate
                entity.Description = loan.Description
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = Ledger.PersonId(user)
                adapter.SaveEntity(entity)
                ' The new date and description are copied to the loan's cost and due so all its
                ' records keep one date.
                Ledger.SetDateAndComment(adapter, entity.CostId, entity.DuesId, loan.LoanDate, loan.Description)
                Dim receipt As RecMoneyEntity = Ledger.FirstReceipt(adapter, entity.DuesId)
                If receipt IsNot Nothing Then
                    ' The receipt takes the loan date both as its record date and as its real
                    ' received date.
                    receipt.RecDate = loan.LoanDate
                    receipt.RealReceivedDate = loan.LoanDate
                    receipt.AccountId = Ledger.Id(loan.AccountId)
                    receipt.Comment = loan.Description
                    adapter.SaveEntity(receipt)
                End If
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the loan with its due, receipt, cheque and cost, unless some of it has been
        ''' returned.
        ''' </summary>
        Public Shared Sub Delete(ByVal loanId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            ' The check runs before the transaction opens. Refunded's subquery refers to the alias
            ' l, which is why the loan table is aliased here. Any refund above 0, even 1, refuses
            ' the delete with InUse.
            If CDbl(Sql.Scalar(connectionString, "SELECT " & Refunded & " FROM ReceivedLoans l WHERE l.ID = ?", loanId)) > 0 Then Throw New Exception(InUse)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ReceivedLoanEntity(loanId)
                adapter.FetchEntity(entity)
                ' The receipt is looked up while the due still exists, so its cheque id is still
                ' at hand after DeleteDue.
                Dim receipt As RecMoneyEntity = Ledger.FirstReceipt(adapter, entity.DuesId)
                Ledger.DeleteDue(adapter, entity.DuesId)
                ' A cheque is deleted only when the receipt had one.
                If receipt IsNot Nothing AndAlso receipt.ChequeId.HasValue Then adapter.DeleteEntity(New ReceivedChequeEntity(receipt.ChequeId.Value))
                Ledger.DeleteCost(adapter, entity.CostId)
                ' The loan row goes last, after the due, cheque and cost it points to; all of it
                ' is committed together.
                adapter.DeleteEntity(entity)
                adapter.Commit()
            End Using
        End Sub

    End Class

End Namespace
