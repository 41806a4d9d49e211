Namespace Core.Access

    ''' <summary>
    ''' A type of contract: whether the building must have one in force, whether its expiry is
    ''' reminded, and the cost kind its costs are filed under.
    ''' </summary>
    Public Class ContractType
        Public Property Id As Integer
        Public Property Title As String
        Public Property Mandatory As Boolean
        Public Property HaveReminder As Boolean
        Public Property CostKindId As Integer?
    End Class

End Namespace
