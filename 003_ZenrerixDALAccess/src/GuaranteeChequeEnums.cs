namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the GuaranteeCheque1 entity</summary>
	public enum GuaranteeCheque1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Number. </summary>
		Number,
		///<summary>Bank. </summary>
		Bank,
		///<summary>Branch. </summary>
		Branch,
		///<summary>Owner. </summary>
		Owner,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Amount. </summary>
		Amount,
		///<summary>ReturnDate. </summary>
		ReturnDate,
		///<summary>ReceivedDate. </summary>
		ReceivedDate,
		///<summary>Description. </summary>
		Description,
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
		/// The field count is 15. ReturnDate (7) comes before ReceivedDate (8) here.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the GuaranteeChequeEntity</summary>
	public enum GuaranteeChequeFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>Bank. </summary>
		Bank,
		///<summary>Branch. </summary>
		Branch,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Number. </summary>
		Number,
		///<summary>Owner. </summary>
		Owner,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>ReceivedDate. </summary>
		ReceivedDate,
		///<summary>ReturnDate. </summary>
		ReturnDate,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically ReceivedDate is 11 and ReturnDate is 12, the reverse of the list above.
		/// </summary>
		AmountOfFields
	}
}
