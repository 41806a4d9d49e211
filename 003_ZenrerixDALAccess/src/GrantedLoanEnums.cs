namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the GrantedLoan1 entity</summary>
	public enum GrantedLoan1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Amount. </summary>
		Amount,
		///<summary>ReturnedAmount. </summary>
		ReturnedAmount,
		///<summary>LoanDate. </summary>
		LoanDate,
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
		/// The field count is 12. Amount is 1 and ReturnedAmount is 2.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the GrantedLoanEntity</summary>
	public enum GrantedLoanFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>CostId. </summary>
		CostId,
		///<summary>Description. </summary>
		Description,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>LoanDate. </summary>
		LoanDate,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>ReturnedAmount. </summary>
		ReturnedAmount,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically Amount is 0 and ReturnedAmount is 9. Id is 4 here but 0 above.
		/// </summary>
		AmountOfFields
	}
}
