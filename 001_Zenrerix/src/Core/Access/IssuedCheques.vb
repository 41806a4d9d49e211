Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The cheques the building issues from its accounts. A cheque pays costs through their
    ''' payments (ExpensePaymentHistory.ChequeID); it is cashed on its VosoolDate and returned on its
    ''' ReturnBackDate.
    ''' </summary>
    Public Class IssuedCheques

        ''' <summary>
        ''' Days ahead within which an open cheque's date calls for a reminder.
        ''' </summary>
        Private Const ReminderDays As Integer = 7

        ' Payments of the costs of account transfers, which is how a cheque is used in one.
        Private Const TransferPayments As String = "SELECT e.ChequeID FROM ExpensePaymentHistory e INNER JOIN AccountTransfer t ON t.CostID = e.CostID WHERE e.ChequeID IS NOT NULL"

        Public Shared Function GetIssuedCheque(ByVal chequeId As Integer, ByVal connectionString As String) As IssuedChequeEntity
            Dim cheque As New IssuedChequeEntity(chequeId)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.FetchEntity(cheque)
            End Using
            Return cheque
        End Function

        ''' <summary>
        ''' The cheques of the account and cheque book (0 for all), with what their payments took
        ''' (CostsAmount) and when (PayDate); the id, number and date are also under the names the
        ''' cheque pickers and lists give them, and the account under ChequeBookRef. An empty bound leaves its side of a range open. Cashed
        ''' cheques are listed by their cashing date, and those not cashed only when
        ''' withNotVosooled is set; returned ones only without onlyNotReturned, and those used in
        ''' account transfers only with withAccountTransfer.
        ''' </summary>
        Public Shared Function LoadIssuedCheques(ByVal connectionString As String, ByVal accountId As Integer, ByVal checkBookId As Integer, ByVal onlyNotReturned As Boolean, ByVal chequeDateFrom As String, ByVal chequeDateTo As String, ByVal payDateFrom As String, ByVal payDateTo As String, ByVal vosoolDateFrom As String, ByVal vosoolDateTo As String, ByVal withNotVosooled As Boolean, ByVal withAccountTransfer As Boolean) As DataTable
            Return Sql.Table(connectionString,
                "SELECT c.ID, c.Number, c.ChequeDate, c.Amount, c.VosoolDate, c.ReturnBackDate, c.AccountID, c.Comment, c.CheckBookID, b.Title AS CheckBookTitle, p.PayDate, p.CostDate, p.CostsAmount, " &
                "c.ID AS IssuedChequeID, c.Number AS ChequeNo, c.ID AS ChequeID, c.Number AS ChqID, c.Number AS Serial, c.Number AS SerialText, c.Number AS IssuedChequeNumber, " &
                "c.ChequeDate AS ChqDate, c.ChequeDate AS DueDate, c.ChequeDate AS IssueDate, c.AccountID AS ChequeBookRef, c.InsertDate AS AddTime " &
                "FROM IssuedCheques c LEFT JOIN CheckBook b ON b.Id = c.CheckBookID " &
                "LEFT JOIN (SELECT e.ChequeID, MIN(e.PayDate) AS PayDate, MIN(k.CostDate) AS CostDate, SUM(e.Amount) AS CostsAmount FROM ExpensePaymentHistory e LEFT JOIN Cost k ON k.id = e.CostID WHERE e.ChequeID IS NOT NULL GROUP BY e.ChequeID) p ON p.ChequeID = c.ID " &
                "WHERE (? = 0 OR c.AccountID = ?) AND (? = 0 OR c.CheckBookID = ?) AND (? = 0 OR IFNULL(c.ReturnBackDate, '') = '') " &
                "AND (? = '' OR c.ChequeDate >= ?) AND (? = '' OR c.ChequeDate <= ?) AND (? = '' OR p.PayDate >= ?) AND (? = '' OR p.PayDate <= ?) " &
                "AND ((IFNULL(c.VosoolDate, '') <> '' AND (? = '' OR c.VosoolDate >= ?) AND (? = '' OR c.VosoolDate <= ?)) OR (? = 1 AND IFNULL(c.VosoolDate, '') = '')) " &
                "AND (? = 1 OR c.ID NOT IN (" & TransferPayments & ")) ORDER BY c.ChequeDate, c.ID",
                accountId, accountId, checkBookId, checkBookId, If(onlyNotReturned, 1, 0),
                chequeDateFrom, chequeDateFrom, chequeDateTo, chequeDateTo, payDateFrom, payDateFrom, payDateTo, payDateTo,
                vosoolDateFrom, vosoolDateFrom, vosoolDateTo, vosoolDateTo, If(withNotVosooled, 1, 0), If(withAccountTransfer, 1, 0))
        End Function

        ''' <summary>
        ''' What the payments made with the cheque have taken of it.
        ''' </summary>
        Public Shared Function GetAmountOfRelatedCosts(ByVal chequeId As Integer, ByVal connectionString As String) As Double
            Return CDbl(Sql.Scalar(connectionString, "SELECT IFNULL(SUM(Amount), 0) FROM ExpensePaymentHistory WHERE ChequeID = ?", chequeId))
        End Function

        Public Shared Function UsedInExpensePayment(ByVal chequeId As Integer, ByVal connectionString As String) As Boolean
            Return GetCount("SELECT COUNT(*) FROM ExpensePaymentHistory WHERE ChequeID = ?", chequeId, connectionString) > 0
        End Function

        ''' <summary>
        ''' The number of account transfers paid with the cheque.
        ''' </summary>
        Public Shared Function UsedInAccountTransfer(ByVal chequeId As Integer, ByVal connectionString As String) As Integer
            Return GetCount("SELECT COUNT(*) FROM (" & TransferPayments & ") WHERE ChequeID = ?", chequeId, connectionString)
        End Function

        Private Shared Function GetCount(ByVal text As String, ByVal chequeId As Integer, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, text, chequeId))
        End Function

        ''' <summary>
        ''' Adds the new cheques, deletes and updates the others (entities holding their id and the
        ''' fields to store), all or none.
        ''' </summary>
        Public Shared Sub BatchEdit(ByVal toSave As ArrayList, ByVal toDelete As ArrayList, ByVal toUpdate As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                For Each cheque As IssuedChequeEntity In toSave
                    cheque.InsertDate = Ledger.Today()
                    cheque.InsertPersonId = userId
                    adapter.SaveEntity(cheque)
                Next
                For Each cheque As IssuedChequeEntity In toDelete
                    adapter.DeleteEntity(cheque)
                Next
                For Each cheque As IssuedChequeEntity In toUpdate
                    cheque.IsNew = False
                    cheque.UpdateDate = Ledger.Today()
                    cheque.UpdatePersonId = userId
                    adapter.SaveEntity(cheque)
                Next
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Whether the account already has a cheque with this number, date and amount.
        ''' </summary>
        Public Shared Function IsExist(ByVal number As String, ByVal chequeDate As String, ByVal amount As Double, ByVal accountId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM IssuedCheques WHERE Number = ? AND ChequeDate = ? AND Amount = ? AND AccountID = ?", number, chequeDate, amount, accountId)) > 0
        End Function

        ''' <summary>
        ''' Records the cheque (from no cheque book when checkBookId is 0) and gives its id.
        ''' </summary>
        Public Shared Function Insert(ByVal number As String, ByVal chequeDate As String, ByVal amount As Double, ByVal accountId As Integer, ByVal comment As String, ByVal checkBookId As Integer, ByVal user As Object, ByVal connectionString As String) As Integer
            Dim cheque As New IssuedChequeEntity()
            cheque.Number = number
            cheque.ChequeDate = chequeDate
            cheque.Amount = amount
            cheque.AccountId = accountId
            cheque.Comment = comment
            cheque.CheckBookId = Ledger.Id(checkBookId)
            cheque.InsertDate = Ledger.Today()
            cheque.InsertPersonId = Ledger.PersonId(user)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(cheque, True)
            End Using
            Return cheque.Id
        End Function

        ''' <summary>
        ''' The cheque is cashed on the date.
        ''' </summary>
        Public Shared Sub SetVosoolDate(ByVal chequeId As Integer, ByVal vosoolDate As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE IssuedCheques SET VosoolDate = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?", vosoolDate, Ledger.Today(), userId, chequeId)
        End Sub

        ''' <summary>
        ''' The cheque came back unpaid on the date: the payments made with it are taken off their
        ''' costs.
        ''' </summary>
        Public Shared Sub SetReturnBackDate(ByVal chequeId As Integer, ByVal returnBackDate As String, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim cheque As New IssuedChequeEntity(chequeId)
                adapter.FetchEntity(cheque)
                cheque.ReturnBackDate = returnBackDate
                cheque.UpdateDate = Ledger.Today()
                cheque.UpdatePersonId = userId
                adapter.SaveEntity(cheque)
                For Each payment As ExpensePaymentHistoryEntity In Stored.Collection(Of ExpensePaymentHistoryEntity)(adapter, ExpensePaymentHistoryFields.ChequeId = chequeId)
                    adapter.DeleteEntity(payment)
                    If payment.CostId.HasValue Then Ledger.Recount(adapter, Stored.Fetched(adapter, New CostEntity(payment.CostId.Value)))
                Next
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The cheques neither cashed nor returned whose date is at most ReminderDays away or
        ''' already past.
        ''' </summary>
        Public Shared Function LoadIncomingIssuedCheques(ByVal connectionString As String) As EntityCollection(Of IssuedChequeEntity)
            Dim cheques = Ledger.ChequesDueWithin(Of IssuedChequeEntity)(IssuedChequeFields.ChequeDate, ReminderDays, connectionString)
            Return New EntityCollection(Of IssuedChequeEntity)(cheques.Where(Function(c) String.IsNullOrEmpty(c.VosoolDate) AndAlso String.IsNullOrEmpty(c.ReturnBackDate)))
        End Function

        ''' <summary>
        ''' The costs paid with the cheque, one row a payment, under the names of the cheque's
        ''' related-costs grid.
        ''' </summary>
        Public Shared Function LoadExpenseOf(ByVal chequeId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT k.id, k.CostKindID AS CKPK_Id, ck.TopGroup AS top_category_id, ck.""Group"" AS group_name, e.Amount AS Pay_Value, substr(k.CostDate, 1, 7) AS YearMonth, " &
                "k.Comment AS comment, k.StartDate AS start_date_shamsi, k.FinishDate AS finish_date_shamsi, k.GroupID AS group_id, e.AccountID AS Account_Id, k.GroupUsage " &
                "FROM ExpensePaymentHistory e INNER JOIN Cost k ON k.id = e.CostID LEFT JOIN CostKind ck ON ck.Id = k.CostKindID WHERE e.ChequeID = ? ORDER BY k.CostDate", chequeId)
        End Function

    End Class

End Namespace
