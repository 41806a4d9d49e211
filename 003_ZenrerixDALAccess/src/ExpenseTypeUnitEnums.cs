namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExpenseTypeUnit1 entity</summary>
	public enum ExpenseTypeUnit1FieldIndex
	{
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>Id. </summary>
		Id,
		/// <summary>
		/// The field count is 5. UnitId_ keeps its trailing underscore as the member name, and the
		/// doc comment drops it.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExpenseTypeUnitEntity</summary>
	public enum ExpenseTypeUnitFieldIndex
	{
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		/// <summary>
		/// In alphabetical order the underscore name sorts as UnitId. It lands at 3 here but is 0
		/// in the list above.
		/// </summary>
		AmountOfFields
	}
}
