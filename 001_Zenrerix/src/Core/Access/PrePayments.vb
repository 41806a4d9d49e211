Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Prepayments (PrePayment). The money paid out is a paid cost of the person (the prepayment's
    ''' CostID) with its payment from the account; a cost later paid from the prepayment gets a
    ''' payment whose TopID is the prepayment, and those payments are what is refunded of it.
    ''' </summary>
    Public Class PrePayments

        ''' <summary>
        ''' The prepayments (of the person when one above 0 is given; with onlyNotRefunded those not
        ''' wholly set against costs): amount, date, person, what was refunded, and the account's
        ''' cheque and the last cost paid from each.
        ''' </summary>
        Public Shared Function List(ByVal onlyNotRefunded As Boolean, ByVal connectionString As String, ByVal personId As Integer) As DataTable
            Dim text As String = "SELECT * FROM (SELECT p.ID AS Id, p.ID AS IssuedChequeID, p.Amount, p.PaymentDate, p.PaymentDate AS PrePaymentDate, p.Description, p.PersonID, n.Name AS PersonName, " &
                "p.CostID AS RelatedCostID_FK, p.DuesID AS RelatedDuesID_FK, p.DuesID AS DuesId, o.GroupID AS GroupId, h.ChequeID, h.AccountID, " &
                "(SELECT IFNULL(SUM(r.Amount), 0) FROM ExpensePaymentHistory r WHERE r.TopID = p.ID) AS RefundedAmount, " &
                "(SELECT MAX(r.CostID) FROM ExpensePaymentHistory r WHERE r.TopID = p.ID) AS ExpenseID, " &
                "(SELECT k.Title FROM ExpensePaymentHistory r JOIN Cost c ON c.id = r.CostID JOIN CostKind k ON k.ID = c.CostKindID WHERE r.TopID = p.ID ORDER BY r.ID DESC LIMIT 1) AS ExpenseName " &
                "FROM PrePayment p LEFT JOIN Persons n ON n.ID = p.PersonID LEFT JOIN Cost o ON o.id = p.CostID LEFT JOIN ExpensePaymentHistory h ON h.CostID = p.CostID) WHERE 1 = 1"
            Dim values As New List(Of Object)
            If personId > 0 Then text &= " AND PersonID = ?" : values.Add(personId)
            If onlyNotRefunded Then text &= " AND RefundedAmount < Amount"
            Return Sql.Table(connectionString, text & " ORDER BY PaymentDate, Id", values.ToArray())
        End Function

        ''' <summary>
        ''' Stores the prepayment with the cost that pays it out of the account (and a wage, when
        ''' there is one, as a cost of its own).
        ''' </summary>
        Public Shared Sub Insert(ByVal prePayment As PrePayment, ByVal userId As Integer, ByVal connectionString As String)
            Dim today As String = PersianTools.GetPersianDate(Now)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "PrePayment")
                Dim cost As CostEntity = PaidCost(adapter, prePayment, prePayment.Amount, prePayment.RefNumber, userId)
                If prePayment.WageAmount > 0 Then PaidCost(adapter, prePayment, prePayment.WageAmount, prePayment.RefNumber, userId)
                adapter.SaveEntity(New PrePaymentEntity With {.PersonId = prePayment.PersonID, .Amount = prePayment.Amount, .PaymentDate = prePayment.PaymentDate,
                                   .Description = prePayment.Description, .CostId = cost.Id, .InsertDate = today, .InsertPersonId = userId})
                adapter.Commit()
            End Using
        End Sub

        Private Shared Function PaidCost(ByVal adapter As DataAccessAdapter, ByVal prePayment As PrePayment, ByVal amount As Double, ByVal reference As String, ByVal userId As Integer) As CostEntity
            Dim today As String = PersianTools.GetPersianDate(Now)
            Dim cost As New CostEntity With {.Amount = amount, .MoneyT = amount, .CostDate = prePayment.PaymentDate, .PaidDate = prePayment.PaymentDate, .Paid = True, .Contractor = prePayment.PersonID,
                .Comment = prePayment.Description, .GroupId = 1, .AccountId_ = prePayment.AccountId, .InsertDate = today, .InsertPersonId = userId}
            adapter.SaveEntity(cost, True)
            Dim payment As New ExpensePaymentHistoryEntity With {.CostId = cost.Id, .Amount = amount, .PayDate = prePayment.PaymentDate, .PayKind = CInt(prePayment.PayKind).ToString(),
                .ReferenceId = reference, .AccountId = prePayment.AccountId, .Comment = prePayment.Description, .InsertDate = today, .InsertPersonId = userId}
            If prePayment.ChequeId > 0 Then payment.ChequeId = prePayment.ChequeId
            adapter.SaveEntity(payment)
            Return cost
        End Function

        Public Shared Function [Get](ByVal id As Integer, ByVal connectionString As String) As PrePayment
            Dim row As DataRow = Sql.Table(connectionString, "SELECT p.*, h.AccountID, h.ChequeID, h.PayKind, h.ReferenceID FROM PrePayment p LEFT JOIN ExpensePaymentHistory h ON h.CostID = p.CostID WHERE p.ID = ?", id).Rows(0)
            Return New PrePayment With {.Id = id, .PersonID = DbInteger(row("PersonID")), .Amount = DbDouble(row("Amount")), .PaymentDate = DbString(row("PaymentDate")),
                .Description = DbString(row("Description")), .AccountId = DbInteger(row("AccountID")), .ChequeId = DbInteger(row("ChequeID")), .PayKind = DbInteger(row("PayKind")),
                .RefNumber = DbString(row("ReferenceID")), .CreatorID = DbInteger(row("InsertPersonID"))}
        End Function

        ''' <summary>
        ''' Stores the prepayment's date, description and account, on it and on its cost.
        ''' </summary>
        Public Shared Sub Edit(ByVal prePayment As PrePayment, ByVal userId As Integer, ByVal connectionString As String)
            Dim today As String = PersianTools.GetPersianDate(Now)
            Sql.Execute(connectionString, "UPDATE PrePayment SET PaymentDate = ?, Description = ?, UpdateDate = ?, UpdatePersonID = ? WHERE ID = ?", prePayment.PaymentDate, prePayment.Description, today, userId, prePayment.Id)
            Sql.Execute(connectionString, "UPDATE Cost SET CostDate = ?, PaidDate = ?, Comment = ?, AccountID_ = ?, UpdateDate = ?, UpdatePersonID = ? WHERE id = (SELECT CostID FROM PrePayment WHERE ID = ?)",
                        prePayment.PaymentDate, prePayment.PaymentDate, prePayment.Description, prePayment.AccountId, today, userId, prePayment.Id)
            Sql.Execute(connectionString, "UPDATE ExpensePaymentHistory SET PayDate = ?, AccountID = ?, UpdateDate = ?, UpdatePersonID = ? WHERE CostID = (SELECT CostID FROM PrePayment WHERE ID = ?)",
                        prePayment.PaymentDate, prePayment.AccountId, today, userId, prePayment.Id)
        End Sub

        ''' <summary>
        ''' Deletes the prepayment with its cost and the payment out of the account.
        ''' </summary>
        Public Shared Sub Delete(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM ExpensePaymentHistory WHERE CostID = (SELECT CostID FROM PrePayment WHERE ID = ?)", id)
            Sql.Execute(connectionString, "DELETE FROM Cost WHERE id = (SELECT CostID FROM PrePayment WHERE ID = ?)", id)
            Sql.Execute(connectionString, "DELETE FROM PrePayment WHERE ID = ?", id)
        End Sub

        ''' <summary>
        ''' Pays the amount of the cost from the prepayment; the cost's MoneyT is the sum of its
        ''' payments, and it is paid once they cover it.
        ''' </summary>
        Public Shared Sub Pay(ByVal prePaymentId As Integer, ByVal costId As Integer, ByVal amount As Double, ByVal payDate As String, ByVal comment As String, ByVal userId As Integer, ByVal connectionString As String)
            Dim today As String = PersianTools.GetPersianDate(Now)
            Sql.Execute(connectionString, "INSERT INTO ExpensePaymentHistory (CostID, TopID, Amount, PayDate, Comment, InsertDate, InsertPersonID) VALUES (?, ?, ?, ?, ?, ?, ?)",
                        costId, prePaymentId, amount, payDate, comment, today, userId)
            Sql.Execute(connectionString, "UPDATE Cost SET MoneyT = (SELECT SUM(Amount) FROM ExpensePaymentHistory WHERE CostID = ?) WHERE id = ?", costId, costId)
            Sql.Execute(connectionString, "UPDATE Cost SET Paid = 1, PaidDate = ? WHERE id = ? AND Amount <= (SELECT SUM(Amount) FROM ExpensePaymentHistory WHERE CostID = ?)", payDate, costId, costId)
        End Sub

        ''' <summary>
        ''' How many prepayments are tied to the due.
        ''' </summary>
        Public Shared Function GetPrePaymentsOfDues(ByVal dueId As Integer, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM PrePayment WHERE DuesID = ?", dueId))
        End Function

    End Class

End Namespace
