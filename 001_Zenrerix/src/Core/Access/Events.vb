Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The notes whose reminders the start shows.
    ''' </summary>
    Public Class Events

        Public Shared Function LoadEvents(ByVal connectionString As String) As EntityCollection(Of NoteEntity)
            Dim notes As New EntityCollection(Of NoteEntity)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.FetchEntityCollection(notes, Nothing)
            Return notes
        End Function

    End Class

End Namespace
