Namespace Core.Access

    ''' <summary>
    ''' A kind of dues (a row of DuesKind), under a dues type and in an optional group and top group.
    ''' </summary>
    Public Class DuesKind
        Public Property Id As Integer
        Public Property DuesTypeId As Integer
        Public Property Title As String = ""
        Public Property Group As String = ""
        Public Property TopGroup As String = ""
        Public Property IsSystematic As Boolean
        Public Property HavePenalty As Boolean
    End Class

End Namespace
