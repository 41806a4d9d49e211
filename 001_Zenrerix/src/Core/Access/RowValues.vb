Namespace Core.Access

    ''' <summary>
    ''' A value read from the database as the dues and payments classes use it, with DBNull (or
    ''' Nothing) read as 0, "" or False.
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
        ''' "?, ?, ?" for the count of values, to bind a list in an IN (...).
        ''' </summary>
        Friend Function Marks(ByVal count As Integer) As String
            Return String.Join(", ", Enumerable.Repeat("?", count))
        End Function

    End Module

End Namespace
