namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExtraTransaction1 entity</summary>
	public enum ExtraTransaction1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>TransDate. </summary>
		TransDate,
		///<summary>DepositAmount. </summary>
		DepositAmount,
		///<summary>WithdrawAmount. </summary>
		WithdrawAmount,
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>Description. </summary>
		Description,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>CostId. </summary>
		CostId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 12. DepositAmount (2) and WithdrawAmount (3) sit next to each other
		/// only in this list.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExtraTransactionEntity</summary>
	public enum ExtraTransactionFieldIndex
	{
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>CostId. </summary>
		CostId,
		///<summary>DepositAmount. </summary>
		DepositAmount,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>TransDate. </summary>
		TransDate,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>WithdrawAmount. </summary>
		WithdrawAmount,
		/// <summary>
		/// The order here is alphabetical, so WithdrawAmount is the last field at 11 and
		/// DepositAmount is 2. Match fields by name, not by number.
		/// </summary>
		AmountOfFields
	}
}
