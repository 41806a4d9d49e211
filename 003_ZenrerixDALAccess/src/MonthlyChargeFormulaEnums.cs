namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the MonthlyChargeFormula1 entity</summary>
	public enum MonthlyChargeFormula1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>ConstantChargeOn. </summary>
		ConstantChargeOn,
		///<summary>ConstantChargeAmount. </summary>
		ConstantChargeAmount,
		///<summary>MeterBasedOn. </summary>
		MeterBasedOn,
		///<summary>MeterBasedAmount. </summary>
		MeterBasedAmount,
		///<summary>MeterBasedCalculateForMinOn. </summary>
		MeterBasedCalculateForMinOn,
		///<summary>MeterBasedCalculateForMinAmount. </summary>
		MeterBasedCalculateForMinAmount,
		///<summary>FloorBasedOn. </summary>
		FloorBasedOn,
		///<summary>FloorBasedAmount. </summary>
		FloorBasedAmount,
		///<summary>FloorBasedAmountPerFloor. </summary>
		FloorBasedAmountPerFloor,
		///<summary>FloorBasedAmountMultiplyFloorCoefficient. </summary>
		FloorBasedAmountMultiplyFloorCoefficient,
		///<summary>FloorBasedAmountMultiplyNumberOfPeople. </summary>
		FloorBasedAmountMultiplyNumberOfPeople,
		///<summary>FloorBasedAmountMultiplyMeter. </summary>
		FloorBasedAmountMultiplyMeter,
		///<summary>NumberOfPeopleBasedOn. </summary>
		NumberOfPeopleBasedOn,
		///<summary>NumberOfPeopleBasedAmount. </summary>
		NumberOfPeopleBasedAmount,
		///<summary>NumberOfPeopleBasedCalculateForMinOn. </summary>
		NumberOfPeopleBasedCalculateForMinOn,
		///<summary>NumberOfPeopleBasedCalculateForMinNumber. </summary>
		NumberOfPeopleBasedCalculateForMinNumber,
		///<summary>UnitPortionOfCostsOn. </summary>
		UnitPortionOfCostsOn,
		///<summary>UnitPortionOfCostsBasedOnCurrentMonth. </summary>
		UnitPortionOfCostsBasedOnCurrentMonth,
		///<summary>UnitPortionOfCostsBasedOnPastMonth. </summary>
		UnitPortionOfCostsBasedOnPastMonth,
		///<summary>EmptyUnitsChargeOn. </summary>
		EmptyUnitsChargeOn,
		///<summary>EmptyUnitsChargeConstantAmount. </summary>
		EmptyUnitsChargeConstantAmount,
		///<summary>EmptyUnitsChargePerMeterAmount. </summary>
		EmptyUnitsChargePerMeterAmount,
		///<summary>UseSpecifiedChargeAmountForUnits. </summary>
		UseSpecifiedChargeAmountForUnits,
		///<summary>AddingUnitCodeToMonthlyChargeAmount. </summary>
		AddingUnitCodeToMonthlyChargeAmount,
		///<summary>Rounding. </summary>
		Rounding,
		///<summary>RoundingAmount. </summary>
		RoundingAmount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 32. Each feature is a flag followed by its amounts. For example,
		/// MeterBasedOn is 4 and MeterBasedAmount is 5, then the minimum pair at 6 and 7.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the MonthlyChargeFormulaEntity</summary>
	public enum MonthlyChargeFormulaFieldIndex
	{
		///<summary>AddingUnitCodeToMonthlyChargeAmount. </summary>
		AddingUnitCodeToMonthlyChargeAmount,
		///<summary>ConstantChargeAmount. </summary>
		ConstantChargeAmount,
		///<summary>ConstantChargeOn. </summary>
		ConstantChargeOn,
		///<summary>EmptyUnitsChargeConstantAmount. </summary>
		EmptyUnitsChargeConstantAmount,
		///<summary>EmptyUnitsChargeOn. </summary>
		EmptyUnitsChargeOn,
		///<summary>EmptyUnitsChargePerMeterAmount. </summary>
		EmptyUnitsChargePerMeterAmount,
		///<summary>FloorBasedAmount. </summary>
		FloorBasedAmount,
		///<summary>FloorBasedAmountMultiplyFloorCoefficient. </summary>
		FloorBasedAmountMultiplyFloorCoefficient,
		///<summary>FloorBasedAmountMultiplyMeter. </summary>
		FloorBasedAmountMultiplyMeter,
		///<summary>FloorBasedAmountMultiplyNumberOfPeople. </summary>
		FloorBasedAmountMultiplyNumberOfPeople,
		///<summary>FloorBasedAmountPerFloor. </summary>
		FloorBasedAmountPerFloor,
		///<summary>FloorBasedOn. </summary>
		FloorBasedOn,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>MeterBasedAmount. </summary>
		MeterBasedAmount,
		///<summary>MeterBasedCalculateForMinAmount. </summary>
		MeterBasedCalculateForMinAmount,
		///<summary>MeterBasedCalculateForMinOn. </summary>
		MeterBasedCalculateForMinOn,
		///<summary>MeterBasedOn. </summary>
		MeterBasedOn,
		///<summary>NumberOfPeopleBasedAmount. </summary>
		NumberOfPeopleBasedAmount,
		///<summary>NumberOfPeopleBasedCalculateForMinNumber. </summary>
		NumberOfPeopleBasedCalculateForMinNumber,
		///<summary>NumberOfPeopleBasedCalculateForMinOn. </summary>
		NumberOfPeopleBasedCalculateForMinOn,
		///<summary>NumberOfPeopleBasedOn. </summary>
		NumberOfPeopleBasedOn,
		///<summary>Rounding. </summary>
		Rounding,
		///<summary>RoundingAmount. </summary>
		RoundingAmount,
		///<summary>UnitPortionOfCostsBasedOnCurrentMonth. </summary>
		UnitPortionOfCostsBasedOnCurrentMonth,
		///<summary>UnitPortionOfCostsBasedOnPastMonth. </summary>
		UnitPortionOfCostsBasedOnPastMonth,
		///<summary>UnitPortionOfCostsOn. </summary>
		UnitPortionOfCostsOn,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>UseSpecifiedChargeAmountForUnits. </summary>
		UseSpecifiedChargeAmountForUnits,
		/// <summary>
		/// The alphabetical order splits each flag from its amounts. MeterBasedOn is 19 while
		/// MeterBasedAmount is 16. Id is 13 here but 0 above, so no index carries over between the
		/// lists.
		/// </summary>
		AmountOfFields
	}
}
