Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' A penalty profile: when a late due is fined and by how much. It is the record of the
    ''' PenaltyProfile table, so its properties are that table's columns.
    ''' </summary>
    Public Class PenaltyProfile
        Inherits PenaltyProfileEntity
    End Class

End Namespace
