namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the IssuedCheque1 entity</summary>
	public enum IssuedCheque1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Number. </summary>
		Number,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Amount. </summary>
		Amount,
		///<summary>VosoolDate. </summary>
		VosoolDate,
		///<summary>ReturnBackDate. </summary>
		ReturnBackDate,
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>Ssid. </summary>
		Ssid,
		///<summary>DarVajh. </summary>
		DarVajh,
		///<summary>CheckBookId. </summary>
		CheckBookId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 15. VosoolDate is 4 here.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the IssuedChequeEntity</summary>
	public enum IssuedChequeFieldIndex
	{
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>Amount. </summary>
		Amount,
		///<summary>CheckBookId. </summary>
		CheckBookId,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Comment. </summary>
		Comment,
		///<summary>DarVajh. </summary>
		DarVajh,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Number. </summary>
		Number,
		///<summary>ReturnBackDate. </summary>
		ReturnBackDate,
		///<summary>Ssid. </summary>
		Ssid,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>VosoolDate. </summary>
		VosoolDate,
		/// <summary>
		/// Alphabetically VosoolDate is the last field at 14, and Id is 6.
		/// </summary>
		AmountOfFields
	}
}
