Namespace Core.Access

    ''' <summary>
    ''' Who stored a payment (receipt) and when, and who changed it last.
    ''' </summary>
    Public Class Payment
        Public Property InsertDate As String = ""
        Public Property InsertPersonID As Integer?
        Public Property UpdateDate As String = ""
        Public Property UpdatePersonID As Integer?
    End Class

End Namespace
