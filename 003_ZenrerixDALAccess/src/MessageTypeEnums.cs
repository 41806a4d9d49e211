namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the MessageType1 entity</summary>
	public enum MessageType1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 6. Id is 0 in both lists.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the MessageTypeEntity</summary>
	public enum MessageTypeFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Title. </summary>
		Title,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Title moves from 1 above to 3 here. InsertDate moves from 2 to 1.
		/// </summary>
		AmountOfFields
	}
}
