namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PenaltyProfileForDuesTypeAndKindInGroup1 entity</summary>
	public enum PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Active. </summary>
		Active,
		///<summary>PenaltyProfileId. </summary>
		PenaltyProfileId,
		///<summary>DuesTypeId. </summary>
		DuesTypeId,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 10. PenaltyProfileId, DuesTypeId, DuesKindId and GroupId sit at 2 to
		/// 5.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PenaltyProfileForDuesTypeAndKindInGroupEntity</summary>
	public enum PenaltyProfileForDuesTypeAndKindInGroupFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>DuesTypeId. </summary>
		DuesTypeId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PenaltyProfileId. </summary>
		PenaltyProfileId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically DuesKindId is 1 and DuesTypeId is 2, the reverse of the list above.
		/// PenaltyProfileId is 7.
		/// </summary>
		AmountOfFields
	}
}
