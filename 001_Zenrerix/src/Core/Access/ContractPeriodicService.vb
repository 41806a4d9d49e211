Namespace Core.Access

    ''' <summary>
    ''' A service done under a contract on a date.
    ''' </summary>
    Public Class ContractPeriodicService
        Public Property ContractID As Integer
        Public Property ServiceDate As String
        Public Property Description As String
    End Class

End Namespace
