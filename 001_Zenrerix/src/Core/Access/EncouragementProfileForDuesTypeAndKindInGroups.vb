Namespace Core.Access

    ''' <summary>
    ''' A dues type or kind covered by an encouragement profile, in a group.
    ''' </summary>
    Public Class EncouragementProfileForDuesTypeAndKindInGroups
        Inherits DuesTypeAndKindLink
    End Class

End Namespace
