namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExpenseUnitPortionBasedOnParameter1 entity</summary>
	public enum ExpenseUnitPortionBasedOnParameter1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>CostId. </summary>
		CostId,
		///<summary>Amount. </summary>
		Amount,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UnitPersonCount. </summary>
		UnitPersonCount,
		///<summary>DaysNumber. </summary>
		DaysNumber,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 12. Id is 0 here.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExpenseUnitPortionBasedOnParameterEntity</summary>
	public enum ExpenseUnitPortionBasedOnParameterFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>CostId. </summary>
		CostId,
		///<summary>DaysNumber. </summary>
		DaysNumber,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UnitPersonCount. </summary>
		UnitPersonCount,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// With alphabetical order Id moves to 4 and Amount to 0. An index taken from the list
		/// above reads a different field here.
		/// </summary>
		AmountOfFields
	}
}
