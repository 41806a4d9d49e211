Namespace Core.Access

    ''' <summary>
    ''' The SMS templates: a title and a text with keywords, of a message type, and the pattern
    ''' code under which the SMS service knows a fixed text.
    ''' </summary>
    Public Class MessageTemplates

        ''' <summary>
        ''' The templates; the id, title and text also under MTId, MTTitle and MTMessageText, the
        ''' names the SMS list gives them, with their type's title.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT m.Id, m.MessageTypeID AS MessageTypeId, m.Title, m.MessageText, m.PatternCode, t.Title AS MessageTypeTitle, m.Id AS MTId, m.Title AS MTTitle, m.MessageText AS MTMessageText " &
                "FROM MessageTemplate m LEFT JOIN MessageType t ON t.Id = m.MessageTypeID ORDER BY t.Title, m.Title")
        End Function

        Public Shared Function GetText(ByVal templateId As Integer, ByVal connectionString As String) As String
            Return Text(connectionString, "SELECT MessageText FROM MessageTemplate WHERE Id = ?", templateId)
        End Function

        ''' <summary>
        ''' The template's pattern code; "" for none.
        ''' </summary>
        Public Shared Function GetPatternCode(ByVal templateId As Integer, ByVal connectionString As String) As String
            Return Text(connectionString, "SELECT PatternCode FROM MessageTemplate WHERE Id = ?", templateId)
        End Function

        Private Shared Function Text(ByVal connectionString As String, ByVal query As String, ByVal templateId As Integer) As String
            Return DbString(Sql.Scalar(connectionString, query, templateId))
        End Function

        ''' <summary>
        ''' Records the template and gives its id.
        ''' </summary>
        Public Shared Function Insert(ByVal title As String, ByVal messageTypeId As Integer, ByVal messageText As String, ByVal user As Object, ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "INSERT INTO MessageTemplate (Title, MessageTypeID, MessageText, PatternCode, InsertDate, InsertPersonID) VALUES (?, ?, ?, '', ?, ?); SELECT last_insert_rowid()",
                                   title, messageTypeId, messageText, Ledger.Today(), Ledger.PersonId(user)))
        End Function

        Public Shared Sub Update(ByVal templateId As Integer, ByVal messageTypeId As Integer, ByVal title As String, ByVal messageText As String, ByVal patternCode As String, ByVal user As Object, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE MessageTemplate SET MessageTypeID = ?, Title = ?, MessageText = ?, PatternCode = ?, UpdateDate = ?, UpdatePersonID = ? WHERE Id = ?",
                        messageTypeId, title, messageText, patternCode, Ledger.Today(), Ledger.PersonId(user), templateId)
        End Sub

        Public Shared Sub Delete(ByVal templateId As Integer, ByVal user As Object, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM MessageTemplate WHERE Id = ?", templateId)
        End Sub

    End Class

End Namespace
