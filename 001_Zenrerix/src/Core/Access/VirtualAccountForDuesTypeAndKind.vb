Namespace Core.Access

    ''' <summary>
    ''' A dues type or kind covered by a virtual account, whose incomes it takes.
    ''' </summary>
    Public Class VirtualAccountForDuesTypeAndKind
        Inherits DuesTypeAndKindLink
    End Class

End Namespace
