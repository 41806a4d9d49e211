Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The cheques persons leave as a guarantee, received and given back; they are no money of
    ''' any account.
    ''' </summary>
    Public Class GuaranteeCheques

        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID, Number, Bank, Branch, Owner, ChequeDate, Amount, ReturnDate, ReceivedDate, Description, PersonID FROM GuaranteeCheques ORDER BY ReceivedDate, ID")
        End Function

        Public Shared Sub Insert(ByVal cheque As GuaranteeChequeEntity, ByVal user As Object, ByVal connectionString As String)
            cheque.InsertDate = Ledger.Today()
            cheque.InsertPersonId = Ledger.PersonId(user)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(cheque)
            End Using
        End Sub

        ''' <summary>
        ''' Stores the fields set on the cheque, whose Id names the row.
        ''' </summary>
        Public Shared Sub Update(ByVal cheque As GuaranteeChequeEntity, ByVal user As Object, ByVal connectionString As String)
            cheque.IsNew = False
            cheque.UpdateDate = Ledger.Today()
            cheque.UpdatePersonId = Ledger.PersonId(user)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(cheque)
            End Using
        End Sub

        Public Shared Sub Delete(ByVal chequeId As Integer, ByVal user As Object, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.DeleteEntity(New GuaranteeChequeEntity(chequeId))
            End Using
        End Sub

    End Class

End Namespace
