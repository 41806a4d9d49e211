Namespace Core.Access

    ''' <summary>
    ''' A value read from the database, with DBNull (or Nothing) read as a default: the one the
    ''' caller names, or 0, "" or False.
    ''' </summary>
    Friend Module RowValues

        ''' <summary>
        ''' The value read, or defaultValue where the database gave none (no row, or NULL).
        ''' </summary>
        Public Function ValueOr(Of T)(ByVal value As Object, ByVal defaultValue As T) As T
            If value Is Nothing OrElse IsDBNull(value) Then Return defaultValue
            Return CType(Convert.ChangeType(value, GetType(T)), T)
        End Function

        Friend Function DbDouble(ByVal value As Object) As Double
            Return ValueOr(value, 0.0)
        End Function

        Friend Function DbInteger(ByVal value As Object) As Integer
            Return ValueOr(value, 0)
        End Function

        Friend Function DbString(ByVal value As Object) As String
            Return ValueOr(value, "")
        End Function

        Friend Function DbBoolean(ByVal value As Object) As Boolean
            Return ValueOr(value, False)
        End Function

        ''' <summary>
        ''' "?, ?, ?" for the count of values, to bind a list in an IN (...).
        ''' </summary>
        Friend Function Marks(ByVal count As Integer) As String
            Return String.Join(", ", Enumerable.Repeat("?", count))
        End Function

    End Module

End Namespace
