Namespace Core.Access

    ''' <summary>
    ''' A dues type or kind covered by a penalty profile, in a group.
    ''' </summary>
    Public Class PenaltyProfileForDuesTypeAndKindInGroups
        Inherits DuesTypeAndKindLink
    End Class

End Namespace
