Namespace Core.Access

    ''' <summary>
    ''' A bank or cash account the complex keeps its money in.
    ''' </summary>
    Public Class Account
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Enabled As Boolean
        Public Property InitialAmount As Double
    End Class

End Namespace
