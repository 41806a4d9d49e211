namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the IncomeType1 entity</summary>
	public enum IncomeType1FieldIndex
	{
		///<summary>IncomeId. </summary>
		IncomeId,
		///<summary>IncomeName. </summary>
		IncomeName,
		///<summary>IncomeGroup. </summary>
		IncomeGroup,
		///<summary>IncomeTopGroup. </summary>
		IncomeTopGroup,
		///<summary>IsSystematic. </summary>
		IsSystematic,
		/// <summary>
		/// The field count is 5. IncomeId is 0 here.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the IncomeTypeEntity</summary>
	public enum IncomeTypeFieldIndex
	{
		///<summary>IncomeGroup. </summary>
		IncomeGroup,
		///<summary>IncomeId. </summary>
		IncomeId,
		///<summary>IncomeName. </summary>
		IncomeName,
		///<summary>IncomeTopGroup. </summary>
		IncomeTopGroup,
		///<summary>IsSystematic. </summary>
		IsSystematic,
		/// <summary>
		/// IncomeGroup is 0 and IncomeId is 1 here, so the first two positions differ between the
		/// lists.
		/// </summary>
		AmountOfFields
	}
}
