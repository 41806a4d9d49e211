Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The cheque books of the accounts. A fee paid for a book is a bank-fee cost paid out of its
    ''' account.
    ''' </summary>
    Public Class CheckBooks

        ''' <summary>
        ''' The books of the account (0 for all); the account is also under ChequeBookRef, and the
        ''' id and title under CheckBookID and CheckbookTitle, the names the cheque forms give them.
        ''' </summary>
        Public Shared Function List(ByVal accountId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT Id, AccountID AS ChequeBookRef, AccountID, Title, IssueDate, StartNumber, EndNumber, Id AS CheckBookID, Title AS CheckbookTitle FROM CheckBook WHERE ? = 0 OR AccountID = ? ORDER BY IssueDate, Id",
                accountId, accountId)
        End Function

        ''' <summary>
        ''' Records the book, and its fee when there is one; gives the book's id.
        ''' </summary>
        Public Shared Function Add(ByVal book As CheckBook, ByVal userId As Integer, ByVal connectionString As String, ByVal fee As Double) As Integer
            Dim feeKind As Integer? = Ledger.CostKind(Ledger.BankFeeKind, connectionString)
            Using adapter As DataAccessAdapter = Ledger.Begin(connectionString)
                Dim entity As New CheckBookEntity()
                Fill(entity, book)
                entity.InsertDate = Ledger.Today()
                entity.InsertPersonId = userId
                adapter.SaveEntity(entity, True)
                If fee > 0 Then
                    Dim cost As CostEntity = Ledger.AddCost(adapter, feeKind, fee, book.IssueDate, book.Title, Nothing, userId)
                    Ledger.PayCost(adapter, cost, fee, book.IssueDate, book.AccountID, PayMethods.Transfer, "", Nothing, userId)
                End If
                adapter.Commit()
                Return entity.Id
            End Using
        End Function

        Public Shared Function Edit(ByVal bookId As Integer, ByVal book As CheckBook, ByVal userId As Integer, ByVal connectionString As String) As Boolean
            Using adapter As New DataAccessAdapter(connectionString)
                Dim entity As New CheckBookEntity(bookId)
                If Not adapter.FetchEntity(entity) Then Return False
                Fill(entity, book)
                entity.UpdateDate = Ledger.Today()
                entity.UpdatePersonId = userId
                Return adapter.SaveEntity(entity)
            End Using
        End Function

        Private Shared Sub Fill(ByVal entity As CheckBookEntity, ByVal book As CheckBook)
            entity.AccountId = book.AccountID
            entity.Title = book.Title
            entity.IssueDate = book.IssueDate
            entity.StartNumber = book.StartNumber
            entity.EndNumber = book.EndNumber
        End Sub

        Public Shared Sub Delete(ByVal bookId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.DeleteEntity(New CheckBookEntity(bookId))
            End Using
        End Sub

        Public Shared Function UsedInIssuedChecks(ByVal bookId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM IssuedCheques WHERE CheckBookID = ?", bookId)) > 0
        End Function

    End Class

End Namespace
