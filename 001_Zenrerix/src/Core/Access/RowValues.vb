Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific

Namespace Core.Access

    ''' <summary>
    ''' What the dues and payments classes read from the database: a value, with DBNull (or
    ''' Nothing) read as 0, "" or False, or an entity by its key.
    ''' </summary>
    Friend Module RowValues

        Friend Function DbDouble(ByVal value As Object) As Double
            Return If(IsDBNull(value) OrElse value Is Nothing, 0, Convert.ToDouble(value))
        End Function

        Friend Function DbInteger(ByVal value As Object) As Integer
            Return If(IsDBNull(value) OrElse value Is Nothing, 0, Convert.ToInt32(value))
        End Function

        Friend Function DbString(ByVal value As Object) As String
            Return If(IsDBNull(value) OrElse value Is Nothing, "", value.ToString())
        End Function

        Friend Function DbBoolean(ByVal value As Object) As Boolean
            Return Not (IsDBNull(value) OrElse value Is Nothing) AndAlso Convert.ToBoolean(value)
        End Function

        ''' <summary>
        ''' The entity of the key set on it, read from the database.
        ''' </summary>
        Friend Function Fetched(Of T As EntityBase2)(ByVal entity As T, ByVal connectionString As String) As T
            Using adapter As New DataAccessAdapter(connectionString)
                If Not adapter.FetchEntity(entity) Then Throw New ArgumentException("No such " & entity.LLBLGenProEntityName)
            End Using
            Return entity
        End Function

        ''' <summary>
        ''' "?, ?, ?" for the count of values, to bind a list in an IN (...).
        ''' </summary>
        Friend Function Marks(ByVal count As Integer) As String
            Return String.Join(", ", Enumerable.Repeat("?", count))
        End Function

    End Module

End Namespace
