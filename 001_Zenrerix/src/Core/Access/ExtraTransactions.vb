Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Money into or out of an account that belongs to no due or cost of the building; the
    ''' transaction row counts in the account's balance. A deposit is also a receipt from no payer
    ''' (RecMoneyID), with its received cheque; a withdrawal a cost of the extra-withdrawal kind
    ''' (CostID) and its payment; they hold how the money came or went and name no account while
    ''' the transaction stands. Converting one gives its receipt a payer, or its cost a kind, puts
    ''' the account on its receipt or payment and ends the transaction.
    ''' </summary>
    Public Class ExtraTransactions

        ''' <summary>
        ''' The message of the refusal to take more of an issued cheque than its payments have left.
        ''' </summary>
        Public Const ChequeAmountExceeded As String = "150"

        ''' <summary>
        ''' The columns are renamed (TransactionDate, ExpenseDetailID, CreateDate, ModifyDate,
        ''' InsertUserID, TransactionBy) to the names its readers use. The LEFT JOIN keeps a row
        ''' whose inserting person has no Persons row; its TransactionBy is then null. Rows on the
        ''' same date fall in ID order.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT x.ID, x.TransDate AS TransactionDate, x.DepositAmount, x.WithdrawAmount, x.AccountID, x.InsertDate AS CreateDate, x.UpdateDate AS ModifyDate, x.Description, " &
                "x.RecMoneyID, x.CostID AS ExpenseDetailID, x.InsertPersonID AS InsertUserID, p.Name AS TransactionBy " &
                "FROM ExtraTransaction x LEFT JOIN Persons p ON p.ID = x.InsertPersonID ORDER BY x.TransDate, x.ID")
        End Function

        ''' <summary>
        ''' The kind of transaction is not stored; it is read from which amount column is filled.
        ''' The pay method, reference and money source come from the receipt for a deposit, or from
        ''' the cost's first payment for a withdrawal.
        ''' </summary>
        Public Shared Function GetExtraTransaction(ByVal transactionId As Integer, ByVal connectionString As String) As ExtraTransaction
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New ExtraTransactionEntity(transactionId)
                adapter.FetchEntity(entity)
                Dim transaction As New ExtraTransaction()
                transaction.TransactionID = entity.Id
                ' A row with DepositAmount null counts as a withdrawal, even when WithdrawAmount
                ' is null too.
                transaction.IsDeposite = entity.DepositAmount.HasValue
                transaction.IsWithdraw = Not transaction.IsDeposite
                transaction.AccountID = entity.AccountId.GetValueOrDefault()
                ' The If picks whichever amount has a value. With DepositAmount null and
                ' WithdrawAmount 500000, Amount is 500000; with both null it is 0.
                transaction.Amount = If(entity.DepositAmount, entity.WithdrawAmount).GetValueOrDefault()
                transaction.TransDate = entity.TransDate
                transaction.Comment = entity.Description
                If transaction.IsDeposite Then
                    Dim receipt As New RecMoneyEntity(entity.RecMoneyId.GetValueOrDefault())
                    adapter.FetchEntity(receipt)
                    ' PayKind is stored as the text of the PayMethods number, as EditDeposit
                    ' writes it, and Ledger.PayKind turns it back into the enum.
                    transaction.payMethod = Ledger.PayKind(receipt.PayKind)
                    transaction.RefNo = receipt.ReferenceId
                    ' The Deposite cheque fields stay Nothing when the receipt has no cheque.
                    If receipt.ChequeId.HasValue Then
                        Dim cheque As New ReceivedChequeEntity(receipt.ChequeId.Value)
                        adapter.FetchEntity(cheque)
                        transaction.DepositeChequeNo = cheque.Number
                        transaction.DepositeBankName = cheque.Bank
                        transaction.DepositeBankBranch = cheque.Branch
                        transaction.DepositeChequeOwnerName = cheque.Owner
                        transaction.DepositeChequeDate = cheque.ChequeDate
                    End If
                Else
                    ' When the cost has no payment, payMethod keeps the enum's default and the
                    ' three Withdraw ids stay 0.
                    Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, entity.CostId)
                    If payment IsNot Nothing Then
                        transaction.payMethod = Ledger.PayKind(payment.PayKind)
                        transaction.RefNo = payment.ReferenceId
                        ' GetValueOrDefault keeps the class's rule that a missing id is 0.
                        transaction.WithdrawChequeId = payment.ChequeId.GetValueOrDefault()
                        transaction.WithdrawRecMoneyId = payment.RecMoneyId.GetValueOrDefault()
                        transaction.WithdrawAccountTransferId = payment.AccountTransferId.GetValueOrDefault()
                    End If
                End If
                Return transaction
            End Using
        End Function

        ''' <summary>
        ''' Records the deposit as a receipt into the account, with its cheque when one is given.
        ''' </summary>
        Public Shared Function AddDeposit(ByVal transaction As ExtraTransaction, ByVal userId As Integer, ByVal connectionString As String) As Integer
            ' Every save below goes through this one adapter, and Commit is reached only after all
            ' of them have succeeded.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cheque As ReceivedChequeEntity = Nothing
                ' An empty cheque number means no cheque, and the receipt is made without one.
                If Not String.IsNullOrEmpty(transaction.DepositeChequeNo) Then
                    cheque = Ledger.NewCheque(adapter, transaction.DepositeChequeNo, transaction.DepositeBankName, transaction.DepositeBankBranch, transaction.DepositeChequeOwnerName, transaction.DepositeChequeDate, transaction.Amount, userId)
                End If
                ' The receipt is made here with no payer. ConvertDepositToRecMoney is where
                ' PayerId and AccountId are later set on it.
                Dim receipt As RecMoneyEntity = Ledger.Receive(adapter, Nothing, Nothing, transaction.Amount, transaction.TransDate, Nothing, transaction.payMethod, transaction.RefNo, cheque, transaction.Comment, userId, connectionString)
                Dim entity As New ExtraTransactionEntity()
                entity.DepositAmount = transaction.Amount
                entity.RecMoneyId = receipt.Id
                Fill(entity, transaction, userId)
                ' Saving with True refetches the row, so entity.Id holds the new key that the
                ' cheque link and the return value need.
                adapter.SaveEntity(entity, True)
                If cheque IsNot Nothing Then
                    ' The cheque was created before the transaction had a key, so it is saved a
                    ' second time to carry that key in IncId_.
                    cheque.IncId_ = entity.Id
                    adapter.SaveEntity(cheque)
                End If
                adapter.Commit()
                Return entity.Id
            End Using
        End Function

        ''' <summary>
        ''' Records the withdrawal out of the account, as a cost paid from the receipt or account
        ''' transfer named, by the issued cheque named; a cheque must have that much left.
        ''' </summary>
        Public Shared Function AddWithdraw(ByVal transaction As ExtraTransaction, ByVal userId As Integer, ByVal connectionString As String) As Integer
            ' The check runs before the adapter opens. Remaining = cheque amount − costs already
            ' paid by it. Example: a 1000000 cheque with 700000 used has 300000 left, so a 400000
            ' withdrawal throws with ChequeAmountExceeded as its message.
            If transaction.WithdrawChequeId > 0 Then
                Dim cheque As IssuedChequeEntity = IssuedCheques.GetIssuedCheque(transaction.WithdrawChequeId, connectionString)
                If cheque.Amount.GetValueOrDefault() - IssuedCheques.GetAmountOfRelatedCosts(transaction.WithdrawChequeId, connectionString) < transaction.Amount Then
                    Throw New Exception(ChequeAmountExceeded)
                End If
            End If
            ' The extra-withdrawal cost kind is looked up once, outside the adapter, before the
            ' cost is created.
            Dim kind As Integer? = Ledger.CostKind(Ledger.ExtraWithdrawKind, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cost As CostEntity = Ledger.AddCost(adapter, kind, transaction.Amount, transaction.TransDate, transaction.Comment, Nothing, userId)
                Dim payment As ExpensePaymentHistoryEntity = Ledger.PayCost(adapter, cost, transaction.Amount, transaction.TransDate, Nothing, transaction.payMethod, transaction.RefNo, Ledger.Id(transaction.WithdrawChequeId), userId)
                ' PayCost does not set the money source; SetSource adds it to the new payment and
                ' saves that payment again.
                SetSource(adapter, payment, transaction)
                Dim entity As New ExtraTransactionEntity()
                entity.WithdrawAmount = transaction.Amount
                entity.CostId = cost.Id
                Fill(entity, transaction, userId)
                ' The refetch gives entity.Id the new key, which is returned.
                adapter.SaveEntity(entity, True)
                adapter.Commit()
                Return entity.Id
            End Using
        End Function

        ''' <summary>
        ''' Both source columns are written on every call. An edit that switches from a receipt to
        ''' an account transfer therefore also replaces the receipt id with what the transaction now
        ''' holds.
        ''' </summary>
        Private Shared Sub SetSource(ByVal adapter As DataAccessAdapter, ByVal payment As ExpensePaymentHistoryEntity, ByVal transaction As ExtraTransaction)
            payment.RecMoneyId = Ledger.Id(transaction.WithdrawRecMoneyId)
            payment.AccountTransferId = Ledger.Id(transaction.WithdrawAccountTransferId)
            adapter.SaveEntity(payment)
        End Sub

        ''' <summary>
        ''' Fill never touches the amount columns or RecMoneyID/CostID; callers set those
        ''' themselves.
        ''' </summary>
        Private Shared Sub Fill(ByVal entity As ExtraTransactionEntity, ByVal transaction As ExtraTransaction, ByVal userId As Integer)
            entity.AccountId = Ledger.Id(transaction.AccountID)
            entity.TransDate = transaction.TransDate
            entity.Description = transaction.Comment
            ' IsNew separates the Add paths, which use fresh entities and get insert stamps, from
            ' the Edit paths, which fetch first and get update stamps.
            If entity.IsNew Then
                entity.InsertDate = Ledger.Today()
                entity.InsertPersonId = userId
            Else
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = userId
            End If
        End Sub

        ''' <summary>
        ''' Stores the deposit's account, amount, date, pay kind and comment; its cheque takes the
        ''' amount and keeps the rest.
        ''' </summary>
        Public Shared Function EditDeposit(ByVal transaction As ExtraTransaction, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            ' The transaction row, its receipt and the receipt's cheque change in one commit, so
            ' their amounts stay equal.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transaction.TransactionID)
                adapter.FetchEntity(entity)
                entity.DepositAmount = transaction.Amount
                Fill(entity, transaction, userId)
                adapter.SaveEntity(entity)
                Dim receipt As New RecMoneyEntity(entity.RecMoneyId.GetValueOrDefault())
                adapter.FetchEntity(receipt)
                receipt.Amount = transaction.Amount
                receipt.RecDate = transaction.TransDate
                ' The real received date follows the transaction date as well, so both receipt
                ' dates move together.
                receipt.RealReceivedDate = transaction.TransDate
                receipt.PayKind = CInt(transaction.payMethod).ToString()
                receipt.ReferenceId = transaction.RefNo
                receipt.Comment = transaction.Comment
                receipt.UpdateDate = Ledger.Today()
                receipt.UpdatePersonId = userId
                adapter.SaveEntity(receipt)
                ' Only the cheque's amount follows the edit; no cheque is added or removed here,
                ' and its number, bank and owner keep their stored values.
                If receipt.ChequeId.HasValue Then
                    Dim cheque As ReceivedChequeEntity = Stored.Fetched(adapter, New ReceivedChequeEntity(receipt.ChequeId.Value))
                    cheque.Amount = transaction.Amount
                    adapter.SaveEntity(cheque)
                End If
                adapter.Commit()
                Return True
            End Using
        End Function

        ''' <summary>
        ''' Stores the withdrawal's account, amount, date, pay kind, cheque, money source and
        ''' comment.
        ''' </summary>
        Public Shared Function EditWithdraw(ByVal transaction As ExtraTransaction, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transaction.TransactionID)
                adapter.FetchEntity(entity)
                entity.WithdrawAmount = transaction.Amount
                Fill(entity, transaction, userId)
                adapter.SaveEntity(entity)
                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(entity.CostId.GetValueOrDefault()))
                cost.Amount = transaction.Amount
                cost.CostDate = transaction.TransDate
                cost.Comment = transaction.Comment
                ' The payment edited is the cost's first one, the same one GetExtraTransaction
                ' reads back.
                Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, entity.CostId)
                payment.Amount = transaction.Amount
                payment.PayDate = transaction.TransDate
                payment.PayKind = CInt(transaction.payMethod).ToString()
                payment.ReferenceId = transaction.RefNo
                payment.ChequeId = Ledger.Id(transaction.WithdrawChequeId)
                payment.Comment = transaction.Comment
                SetSource(adapter, payment, transaction)
                ' Recount runs last, after SetSource has saved the payment with its new amount and
                ' source.
                Ledger.Recount(adapter, cost)
                adapter.Commit()
                Return True
            End Using
        End Function

        ''' <summary>
        ''' Whether the deposit's money has paid a cost.
        ''' </summary>
        Public Shared Function UsedInExpensePayment(ByVal transactionId As Integer, ByVal connectionString As String) As Boolean
            ' Only payments whose money came from this deposit's receipt are counted. A withdrawal
            ' has no RecMoneyID, so the join matches nothing and the result is False.
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM ExpensePaymentHistory e INNER JOIN ExtraTransaction x ON x.RecMoneyID = e.RecMoneyID WHERE x.ID = ?", transactionId)) > 0
        End Function

        ''' <summary>
        ''' Deletes the deposit with its receipt and cheque.
        ''' </summary>
        Public Shared Function DeleteDeposit(ByVal transactionId As Integer, ByVal documentsPath As String, ByVal groupName As String, ByVal connectionString As String) As Boolean
            ' The receipt is fetched before Ledger.DeleteReceipt so that its ChequeId can still be
            ' read afterwards to delete the cheque.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transactionId)
                adapter.FetchEntity(entity)
                adapter.DeleteEntity(entity)
                ' Without a RecMoneyId only the transaction row is deleted.
                If entity.RecMoneyId.HasValue Then
                    Dim receipt As New RecMoneyEntity(entity.RecMoneyId.Value)
                    adapter.FetchEntity(receipt)
                    Ledger.DeleteReceipt(adapter, receipt.Id)
                    ' The cheque is deleted by key alone, with no fetch.
                    If receipt.ChequeId.HasValue Then adapter.DeleteEntity(New ReceivedChequeEntity(receipt.ChequeId.Value))
                End If
                adapter.Commit()
                Return True
            End Using
        End Function

        ''' <summary>
        ''' Deletes the withdrawal with its cost.
        ''' </summary>
        Public Shared Function DeleteWithdraw(ByVal transactionId As Integer, ByVal documentsPath As String, ByVal groupName As String, ByVal connectionString As String) As Boolean
            ' The deleted entity's CostId still holds its value in memory, so the cost is removed
            ' after the transaction row, in the same commit.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transactionId)
                adapter.FetchEntity(entity)
                adapter.DeleteEntity(entity)
                Ledger.DeleteCost(adapter, entity.CostId)
                adapter.Commit()
                Return True
            End Using
        End Function

        ''' <summary>
        ''' The deposit becomes the payer's receipt into its account, its amount the payer's credit.
        ''' </summary>
        Public Shared Sub ConvertDepositToRecMoney(ByVal transactionId As Integer, ByVal payerId As Integer, ByVal user As Object, ByVal connectionString As String)
            ' The whole receipt counts as extra paid, so it raises the payer's credit rather than
            ' settling any due.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transactionId)
                adapter.FetchEntity(entity)
                Dim receipt As New RecMoneyEntity(entity.RecMoneyId.GetValueOrDefault())
                adapter.FetchEntity(receipt)
                receipt.PayerId = payerId
                receipt.AccountId = entity.AccountId
                Dim payer As New PersonEntity(payerId)
                adapter.FetchEntity(payer)
                ' Example: credit 200000 and a receipt of 50000 give OldCredit 200000, ExtraPaid
                ' 50000 and NewCredit 250000, and the payer's Credit becomes 250000.
                receipt.OldCredit = payer.Credit.GetValueOrDefault()
                receipt.ExtraPaid = receipt.Amount
                receipt.NewCredit = receipt.OldCredit + receipt.Amount
                payer.Credit = receipt.NewCredit
                adapter.SaveEntity(payer)
                receipt.UpdateDate = Ledger.Today()
                receipt.UpdatePersonId = Ledger.PersonId(user)
                adapter.SaveEntity(receipt)
                ' Deleting the transaction row last ends it; the receipt keeps the money under the
                ' payer, and everything is in one commit.
                adapter.DeleteEntity(entity)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The withdrawal becomes a cost of the kind paid out of its account.
        ''' </summary>
        Public Shared Sub ConvertWithdrawToCost(ByVal transactionId As Integer, ByVal costKindId As Integer, ByVal user As Object, ByVal connectionString As String)
            ' The cost and its first payment stay; only their kind and account change, and the
            ' transaction row goes.
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New ExtraTransactionEntity(transactionId)
                adapter.FetchEntity(entity)
                Dim cost As CostEntity = Stored.Fetched(adapter, New CostEntity(entity.CostId.GetValueOrDefault()))
                cost.CostKindId = costKindId
                cost.UpdateDate = Ledger.Today()
                cost.UpdatePersonId = Ledger.PersonId(user)
                adapter.SaveEntity(cost)
                Dim payment As ExpensePaymentHistoryEntity = Ledger.FirstPayment(adapter, entity.CostId)
                ' The account moves from the transaction onto the payment, so that account is what
                ' pays the cost once the transaction row is deleted.
                payment.AccountId = entity.AccountId
                adapter.SaveEntity(payment)
                adapter.DeleteEntity(entity)
                adapter.Commit()
            End Using
        End Sub

    End Class

End Namespace
