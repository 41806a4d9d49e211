Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' An encouragement profile: the discount a good payer earns. It is the record of the
    ''' EncouragementProfile table, so its properties are that table's columns.
    ''' </summary>
    Public Class EncouragementProfile
        Inherits EncouragementProfileEntity
    End Class

End Namespace
