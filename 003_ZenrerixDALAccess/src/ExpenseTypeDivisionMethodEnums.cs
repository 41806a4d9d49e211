namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExpenseTypeDivisionMethod1 entity</summary>
	public enum ExpenseTypeDivisionMethod1FieldIndex
	{
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>ByUnitCountForAllUnit. </summary>
		ByUnitCountForAllUnit,
		///<summary>ByMetrazhForAllUnit. </summary>
		ByMetrazhForAllUnit,
		///<summary>ByPersonForAllUnit. </summary>
		ByPersonForAllUnit,
		///<summary>ByStageForAllUnit. </summary>
		ByStageForAllUnit,
		///<summary>ByPersonStageForAllUnit. </summary>
		ByPersonStageForAllUnit,
		///<summary>ByUnitCountForNonemptyUnit. </summary>
		ByUnitCountForNonemptyUnit,
		///<summary>ByMetrazhForNonemptyUnit. </summary>
		ByMetrazhForNonemptyUnit,
		///<summary>ByPersonForNonemptyUnit. </summary>
		ByPersonForNonemptyUnit,
		///<summary>ByStageForNonemptyUnit. </summary>
		ByStageForNonemptyUnit,
		///<summary>ByPersonStageForNonemptyUnit. </summary>
		ByPersonStageForNonemptyUnit,
		///<summary>ByUnitCountForSpecifiedUnits. </summary>
		ByUnitCountForSpecifiedUnits,
		///<summary>ByMetrazhForSpecifiedUnits. </summary>
		ByMetrazhForSpecifiedUnits,
		///<summary>ByPersonForSpecifiedUnits. </summary>
		ByPersonForSpecifiedUnits,
		///<summary>ByStageForSpecifiedUnits. </summary>
		ByStageForSpecifiedUnits,
		///<summary>ByPersonStageForSpecifiedUnits. </summary>
		ByPersonStageForSpecifiedUnits,
		///<summary>CalcForEmptyUnit. </summary>
		CalcForEmptyUnit,
		///<summary>CalcForNonEmptyUnit. </summary>
		CalcForNonEmptyUnit,
		///<summary>CalcForSomeUnit. </summary>
		CalcForSomeUnit,
		///<summary>CalcForEmptyUnitPercent. </summary>
		CalcForEmptyUnitPercent,
		///<summary>CalcForNonEmptyUnitPercent. </summary>
		CalcForNonEmptyUnitPercent,
		///<summary>CalcForSomeUnitPercent. </summary>
		CalcForSomeUnitPercent,
		///<summary>CalcForEmptyUnitWeight. </summary>
		CalcForEmptyUnitWeight,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>DivideSubscriptionSeparately. </summary>
		DivideSubscriptionSeparately,
		/// <summary>
		/// The field count is 29. Add new fields above this line. In the list above,
		/// DivideSubscriptionSeparately comes after the audit fields, at 28.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExpenseTypeDivisionMethodEntity</summary>
	public enum ExpenseTypeDivisionMethodFieldIndex
	{
		///<summary>ByMetrazhForAllUnit. </summary>
		ByMetrazhForAllUnit,
		///<summary>ByMetrazhForNonemptyUnit. </summary>
		ByMetrazhForNonemptyUnit,
		///<summary>ByMetrazhForSpecifiedUnits. </summary>
		ByMetrazhForSpecifiedUnits,
		///<summary>ByPersonForAllUnit. </summary>
		ByPersonForAllUnit,
		///<summary>ByPersonForNonemptyUnit. </summary>
		ByPersonForNonemptyUnit,
		///<summary>ByPersonForSpecifiedUnits. </summary>
		ByPersonForSpecifiedUnits,
		///<summary>ByPersonStageForAllUnit. </summary>
		ByPersonStageForAllUnit,
		///<summary>ByPersonStageForNonemptyUnit. </summary>
		ByPersonStageForNonemptyUnit,
		///<summary>ByPersonStageForSpecifiedUnits. </summary>
		ByPersonStageForSpecifiedUnits,
		///<summary>ByStageForAllUnit. </summary>
		ByStageForAllUnit,
		///<summary>ByStageForNonemptyUnit. </summary>
		ByStageForNonemptyUnit,
		///<summary>ByStageForSpecifiedUnits. </summary>
		ByStageForSpecifiedUnits,
		///<summary>ByUnitCountForAllUnit. </summary>
		ByUnitCountForAllUnit,
		///<summary>ByUnitCountForNonemptyUnit. </summary>
		ByUnitCountForNonemptyUnit,
		///<summary>ByUnitCountForSpecifiedUnits. </summary>
		ByUnitCountForSpecifiedUnits,
		///<summary>CalcForEmptyUnit. </summary>
		CalcForEmptyUnit,
		///<summary>CalcForEmptyUnitPercent. </summary>
		CalcForEmptyUnitPercent,
		///<summary>CalcForEmptyUnitWeight. </summary>
		CalcForEmptyUnitWeight,
		///<summary>CalcForNonEmptyUnit. </summary>
		CalcForNonEmptyUnit,
		///<summary>CalcForNonEmptyUnitPercent. </summary>
		CalcForNonEmptyUnitPercent,
		///<summary>CalcForSomeUnit. </summary>
		CalcForSomeUnit,
		///<summary>CalcForSomeUnitPercent. </summary>
		CalcForSomeUnitPercent,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>DivideSubscriptionSeparately. </summary>
		DivideSubscriptionSeparately,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The count matches the list above at 29, but the order is alphabetical. CostKindId is 0
		/// above and 22 here, so convert between the two lists by name only.
		/// </summary>
		AmountOfFields
	}
}
