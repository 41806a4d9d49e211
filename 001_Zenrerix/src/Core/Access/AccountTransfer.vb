Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' Transfers of money between the building's accounts: the transfer row moves the amount from
    ''' the source to the target account. Its cost (CostID), paid by the way the transfer was made,
    ''' and its due (DuesID), received, record it as money out and in; their payment and receipt
    ''' name no account, as the transfer row already counts in both balances. The money it brings
    ''' in can pay costs, whose payments name it (ExpensePaymentHistory.AccountTransferID).
    ''' </summary>
    Public Class AccountTransfer

        ''' <summary>
        ''' Moves the amount from the source to the target account; its cost is paid when
        ''' sourcePaid is set and its due received when targetPaid is set. A fee is a bank-fee cost
        ''' paid out of the source.
        ''' </summary>
        Public Shared Sub Insert(ByVal amount As Double, ByVal sourceAccountId As Integer, ByVal targetAccountId As Integer, ByVal transferDate As String, ByVal sourceComment As String, ByVal sourcePaid As Boolean, ByVal targetComment As String, ByVal targetPaid As Boolean, ByVal payKind As PayMethods, ByVal referenceId As String, ByVal chequeId As Integer, ByVal userId As Integer, ByVal connectionString As String, ByVal fee As Double)
            Dim costKind As Integer? = Ledger.CostKind(Ledger.TransferKind, connectionString)
            Dim duesKind As Integer? = Ledger.DuesKind(Ledger.TransferKind, connectionString)
            Dim feeKind As Integer? = Ledger.CostKind(Ledger.BankFeeKind, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cost As CostEntity = Ledger.AddCost(adapter, costKind, amount, transferDate, sourceComment, Nothing, userId)
                If sourcePaid Then Ledger.PayCost(adapter, cost, amount, transferDate, Nothing, payKind, referenceId, Ledger.Id(chequeId), userId)
                Dim due As DueEntity = Ledger.AddDue(adapter, duesKind, Nothing, amount, transferDate, targetComment, userId)
                If targetPaid Then Ledger.Receive(adapter, due, Nothing, amount, transferDate, Nothing, payKind, referenceId, Nothing, targetComment, userId, connectionString)
                Dim transfer As New AccountTransferEntity()
                transfer.Amount = amount
                transfer.SourceAccountId = sourceAccountId
                transfer.TargetAccountId = targetAccountId
                transfer.TransferDate = transferDate
                transfer.TransferTime = Date.Now.ToString("HH:mm:ss")
                transfer.CostId = cost.Id
                transfer.DuesId = due.Id
                transfer.InsertDate = Ledger.Today()
                transfer.InsertPersonId = userId
                adapter.SaveEntity(transfer)
                If fee > 0 Then
                    Dim feeCost As CostEntity = Ledger.AddCost(adapter, feeKind, fee, transferDate, sourceComment, Nothing, userId)
                    Ledger.PayCost(adapter, feeCost, fee, transferDate, sourceAccountId, payKind, referenceId, Nothing, userId)
                End If
                adapter.Commit()
            End Using
        End Sub

        Public Shared Function [Get](ByVal transferId As Integer, ByVal connectionString As String) As AccountTransferEntity
            Dim transfer As New AccountTransferEntity(transferId)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(transfer)
            End Using
            Return transfer
        End Function

        ''' <summary>
        ''' Stores the transfer's amount, accounts, date and comments and how it was paid, on the
        ''' transfer, its cost (costId) and its due (duesId) and their payment and receipt.
        ''' </summary>
        Public Shared Sub Edit(ByVal transferId As Integer, ByVal amount As Double, ByVal sourceAccountId As Integer, ByVal targetAccountId As Integer, ByVal transferDate As String, ByVal costId As Integer, ByVal sourceComment As String, ByVal duesId As Integer, ByVal targetComment As String, ByVal payKind As PayMethods, ByVal referenceId As String, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim transfer As New AccountTransferEntity(transferId)
                adapter.FetchEntity(transfer)
                transfer.Amount = amount
                transfer.SourceAccountId = sourceAccountId
                transfer.TargetAccountId = targetAccountId
                transfer.TransferDate = transferDate
                transfer.UpdateDate = Ledger.Today()
                transfer.UpdatePersonId = userId
                adapter.SaveEntity(transfer)

                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(costId))
                cost.Amount = amount
                cost.CostDate = transferDate
                cost.Comment = sourceComment
                Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, costId)
                If payment IsNot Nothing Then
                    payment.Amount = amount
                    payment.PayDate = transferDate
                    payment.PayKind = CInt(payKind).ToString()
                    payment.ReferenceId = referenceId
                    payment.Comment = sourceComment
                    adapter.SaveEntity(payment)
                    Ledger.Recount(adapter, cost)
                Else
                    adapter.SaveEntity(cost)
                End If

                Dim due As DueEntity = Stored.Fetched(adapter, New DueEntity(duesId))
                due.Amount = amount
                due.DuesDate = transferDate
                due.Comments = targetComment
                Dim receipt As RecMoneyEntity = Ledger.FirstReceipt(adapter, duesId)
                If receipt IsNot Nothing Then
                    receipt.Amount = amount
                    receipt.RecDate = transferDate
                    receipt.RealReceivedDate = transferDate
                    receipt.PayKind = CInt(payKind).ToString()
                    receipt.ReferenceId = referenceId
                    receipt.Comment = targetComment
                    adapter.SaveEntity(receipt)
                    For Each detail As RecMoneyDetailEntity In Stored.Collection(Of RecMoneyDetailEntity)(adapter, RecMoneyDetailFields.RecMoneyId = receipt.Id)
                        detail.PartialAmount = amount
                        detail.PayDate = transferDate
                        adapter.SaveEntity(detail)
                    Next
                    Ledger.SetDuePaid(adapter, due, amount, transferDate)
                Else
                    adapter.SaveEntity(due)
                End If
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the transfer with its cost and due; the payments it was the money of keep no
        ''' source.
        ''' </summary>
        Public Shared Sub Delete(ByVal transferId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim transfer As New AccountTransferEntity(transferId)
                adapter.FetchEntity(transfer)
                For Each payment As ExpensePaymentHistoryEntity In Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.AccountTransferId = transferId)
                    payment.AccountTransferId = Nothing
                    adapter.SaveEntity(payment)
                Next
                Ledger.DeleteCost(adapter, transfer.CostId)
                Ledger.DeleteDue(adapter, transfer.DuesId)
                adapter.DeleteEntity(transfer)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The transfers out of the source and into the target account (0 for any), with the source
        ''' account's name (SrcAccountName), how they were paid, what costs have used of them
        ''' (UsedInExpenses) and what is left to use (PayableAmount). The accounts, cost, due and
        ''' time are also under the names the transfers grid gives them.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String, ByVal sourceAccountId As Integer, ByVal targetAccountId As Integer) As DataTable
            Return Sql.Table(connectionString,
                "SELECT t.ID, t.SourceAccountID, t.SourceAccountID AS SrcAccountID, s.Name AS mSrcAccount, IFNULL(s.Name, '') AS SrcAccountName, t.TargetAccountID, t.TransferDate, t.TransferDate AS mDate, t.TransferTime, t.TransferTime AS AddTime, t.Amount, " &
                "t.CostID, t.CostID AS ExpenseID, t.DuesID, t.DuesID AS TransferIncID, e.PayKind, e.ReferenceID AS RefNo, e.ChequeID, k.Comment, " &
                "IFNULL(u.Used, 0) AS UsedInExpenses, t.Amount - IFNULL(u.Used, 0) AS PayableAmount " &
                "FROM AccountTransfer t LEFT JOIN Accounts s ON s.ID = t.SourceAccountID LEFT JOIN Cost k ON k.id = t.CostID " &
                "LEFT JOIN ExpensePaymentHistory e ON e.ID = (SELECT MIN(ID) FROM ExpensePaymentHistory WHERE CostID = t.CostID) " &
                "LEFT JOIN (SELECT AccountTransferID, SUM(Amount) AS Used FROM ExpensePaymentHistory WHERE AccountTransferID IS NOT NULL GROUP BY AccountTransferID) u ON u.AccountTransferID = t.ID " &
                "WHERE (? = 0 OR t.SourceAccountID = ?) AND (? = 0 OR t.TargetAccountID = ?) ORDER BY t.TransferDate, t.ID",
                sourceAccountId, sourceAccountId, targetAccountId, targetAccountId)
        End Function

        Public Shared Function UsedInExpensePayment(ByVal transferId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM ExpensePaymentHistory WHERE AccountTransferID = ?", transferId)) > 0
        End Function

    End Class

End Namespace
