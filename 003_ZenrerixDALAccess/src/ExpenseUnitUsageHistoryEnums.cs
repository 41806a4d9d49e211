namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExpenseUnitUsageHistory1 entity</summary>
	public enum ExpenseUnitUsageHistory1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>CostId. </summary>
		CostId,
		///<summary>CounterNumber. </summary>
		CounterNumber,
		///<summary>Usage. </summary>
		Usage,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 12. UnitId_ and GroupId_ are the underscore-suffixed names, at 1 and
		/// 2.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExpenseUnitUsageHistoryEntity</summary>
	public enum ExpenseUnitUsageHistoryFieldIndex
	{
		///<summary>CostId. </summary>
		CostId,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>CounterNumber. </summary>
		CounterNumber,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>Usage. </summary>
		Usage,
		/// <summary>
		/// Alphabetically GroupId_ is 3 and UnitId_ is 7. The list above has them at 2 and 1.
		/// </summary>
		AmountOfFields
	}
}
