Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The notes whose reminders the start shows.
    ''' </summary>
    Public Class Events

        Public Shared Function LoadEvents(ByVal connectionString As String) As EntityCollection(Of NoteEntity)
            Return Stored.Collection(Of NoteEntity)(connectionString)
        End Function

    End Class

End Namespace
