namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PrePayment1 entity</summary>
	public enum PrePayment1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Amount. </summary>
		Amount,
		///<summary>PaymentDate. </summary>
		PaymentDate,
		///<summary>CostId. </summary>
		CostId,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>Description. </summary>
		Description,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 11. The shown file has only this one list for this record.
		/// </summary>
		AmountOfFields
	}
}
