Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' A kind of cost in the catalogue, under its top group and group. It is the record of the
    ''' CostKind table.
    ''' </summary>
    Public Class CostKind
        Inherits CostKindEntity
    End Class

End Namespace
