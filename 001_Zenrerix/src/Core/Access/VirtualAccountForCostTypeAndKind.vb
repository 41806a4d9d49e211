Namespace Core.Access

    ''' <summary>
    ''' A cost type (CostTypeID) or one cost kind (CostKindID) whose costs a virtual account pays.
    ''' </summary>
    Public Class VirtualAccountForCostTypeAndKind
        Public Property Active As Boolean
        Public Property CostTypeID As Integer
        Public Property CostKindID As Integer
        Public Property CostTypeTitle As String = ""
        Public Property CostKindTitle As String = ""
    End Class

End Namespace
