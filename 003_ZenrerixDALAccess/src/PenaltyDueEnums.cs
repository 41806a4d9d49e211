namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PenaltyDue1 entity</summary>
	public enum PenaltyDue1FieldIndex
	{
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>PenaltyId. </summary>
		PenaltyId,
		///<summary>DuesNotPaidAmount. </summary>
		DuesNotPaidAmount,
		///<summary>DuesDate. </summary>
		DuesDate,
		///<summary>PartialPenaltyAmount. </summary>
		PartialPenaltyAmount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 9. This record has no Id field, and DuesId is 0.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PenaltyDueEntity</summary>
	public enum PenaltyDueFieldIndex
	{
		///<summary>DuesDate. </summary>
		DuesDate,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>DuesNotPaidAmount. </summary>
		DuesNotPaidAmount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PartialPenaltyAmount. </summary>
		PartialPenaltyAmount,
		///<summary>PenaltyId. </summary>
		PenaltyId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically DuesDate is 0 and DuesId is 1. PenaltyId moves from 1 to 6.
		/// </summary>
		AmountOfFields
	}
}
