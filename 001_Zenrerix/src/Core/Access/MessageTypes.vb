Namespace Core.Access

    ''' <summary>
    ''' The types the SMS templates are filed under.
    ''' </summary>
    Public Class MessageTypes

        ''' <summary>
        ''' Sorting by title keeps the types in alphabetical order for any list bound to this table.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id, Title FROM MessageType ORDER BY Title")
        End Function

        ''' <summary>
        ''' Records the type and gives its id.
        ''' </summary>
        Public Shared Function Insert(ByVal title As String, ByVal user As Object, ByVal connectionString As String) As Integer
            ' The insert and SELECT last_insert_rowid() run as one command on one connection, so
            ' the scalar returned is the id of the row just inserted.
            Return CInt(Sql.Scalar(connectionString, "INSERT INTO MessageType (Title, InsertDate, InsertPersonID) VALUES (?, ?, ?); SELECT last_insert_rowid()", title, Ledger.Today(), Ledger.PersonId(user)))
        End Function

        Public Shared Sub Update(ByVal typeId As Integer, ByVal title As String, ByVal user As Object, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE MessageType SET Title = ?, UpdateDate = ?, UpdatePersonID = ? WHERE Id = ?", title, Ledger.Today(), Ledger.PersonId(user), typeId)
        End Sub

        Public Shared Sub Delete(ByVal typeId As Integer, ByVal user As Object, ByVal connectionString As String)
            ' Only the type row is removed; templates whose MessageTypeID still names it are left
            ' untouched, which is the case IsUsed lets a caller test for first.
            Sql.Execute(connectionString, "DELETE FROM MessageType WHERE Id = ?", typeId)
        End Sub

        ''' <summary>
        ''' Whether a template is of the type.
        ''' </summary>
        Public Shared Function IsUsed(ByVal typeId As Integer, ByVal connectionString As String) As Boolean
            ' COUNT(*) gives 0 for a type with no templates, so the result is False then and True
            ' for any count of one or more.
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM MessageTemplate WHERE MessageTypeID = ?", typeId)) > 0
        End Function

    End Class

End Namespace
