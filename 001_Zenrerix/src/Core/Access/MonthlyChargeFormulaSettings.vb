Namespace Core.Access

    ''' <summary>
    ''' A group's monthly charge formula: the parts of a unit's charge that are on, their amounts,
    ''' and the amounts for the unit's assets (UnitAssets: Id, UnitAssetTypeId, Amount and
    ''' MoreThanToApply, the count above which each asset is charged).
    ''' </summary>
    Public Class MonthlyChargeFormulaSettings
        Public Property ConstantChargeOn As Boolean
        Public Property ConstantChargeAmount As Double
        Public Property MeterBasedOn As Boolean
        Public Property MeterBasedAmount As Double
        Public Property MeterBasedCalculateForMinOn As Boolean
        Public Property MeterBasedCalculateForMinNumber As Double
        Public Property NumberOfPeopleBasedOn As Boolean
        Public Property NumberOfPeopleBasedAmount As Double
        Public Property NumberOfPeopleBasedCalculateForMinOn As Boolean
        Public Property NumberOfPeopleBasedCalculateForMinNumber As Integer
        Public Property FloorBasedOn As Boolean
        Public Property FloorBasedAmount As Double
        Public Property FloorBasedAmountPerFloor As Boolean
        Public Property FloorBasedAmountMultiplyFloorCoefficient As Boolean
        Public Property FloorBasedAmountMultiplyNumberOfPeople As Boolean
        Public Property FloorBasedAmountMultiplyMeter As Boolean
        Public Property UnitPortionOfCostsOn As Boolean
        Public Property UnitPortionOfCostsBasedOnCurrentMonth As Boolean
        Public Property UnitPortionOfCostsBasedOnPastMonth As Boolean
        Public Property EmptyUnitsChargeOn As Boolean
        Public Property EmptyUnitsChargeConstantAmount As Double
        Public Property EmptyUnitsChargePerMeterAmount As Double
        Public Property UseSpecifiedChargeAmountForUnits As Boolean
        Public Property AddingUnitCodeToMonthlyChargeAmount As Boolean
        Public Property Rounding As Boolean
        Public Property RoundingAmount As Double
        Public Property UnitAssets As DataTable
    End Class

End Namespace
