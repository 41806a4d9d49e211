namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the ExpensePaymentHistory1 entity</summary>
	public enum ExpensePaymentHistory1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>CostId. </summary>
		CostId,
		///<summary>PayDate. </summary>
		PayDate,
		///<summary>Amount. </summary>
		Amount,
		///<summary>PayKind. </summary>
		PayKind,
		///<summary>ReferenceId. </summary>
		ReferenceId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>ChequeId. </summary>
		ChequeId,
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>AccountTransferId. </summary>
		AccountTransferId,
		///<summary>TopId. </summary>
		TopId,
		///<summary>ToCredit. </summary>
		ToCredit,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// AmountOfFields is last and the members before it run from 0 with no gaps, so it equals
		/// the field count, here 17. A new field must go above it, or the count comes out wrong.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the ExpensePaymentHistoryEntity</summary>
	public enum ExpensePaymentHistoryFieldIndex
	{
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>AccountTransferId. </summary>
		AccountTransferId,
		///<summary>Amount. </summary>
		Amount,
		///<summary>ChequeId. </summary>
		ChequeId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>CostId. </summary>
		CostId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PayDate. </summary>
		PayDate,
		///<summary>PayKind. </summary>
		PayKind,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>ReferenceId. </summary>
		ReferenceId,
		///<summary>ToCredit. </summary>
		ToCredit,
		///<summary>TopId. </summary>
		TopId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// This list is alphabetical, not in the order of the list above, so the same name has a
		/// different number in each. For example, Id is 0 above but 6 here. Never cast a value from
		/// one list to the other; map by name.
		/// </summary>
		AmountOfFields
	}
}
