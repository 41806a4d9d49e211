Namespace Core.Access

    ''' <summary>
    ''' A discount on a due (a row of Discount).
    ''' </summary>
    Public Class Discount
        Public Property DuesID As Integer
        Public Property Amount As Double
        Public Property Comment As String = ""
        Public Property Canceled As Boolean
        Public Property IsSystematic As Boolean
    End Class

End Namespace
