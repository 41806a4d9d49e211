Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' A price band of a cost kind divided by usage: the usage from RangeFrom to RangeTo costs
    ''' Amount a unit, less SubtractionItem. It is the record of the CostPriceRange table.
    ''' </summary>
    Public Class CostPriceRange
        Inherits CostPriceRangeEntity
    End Class

End Namespace
