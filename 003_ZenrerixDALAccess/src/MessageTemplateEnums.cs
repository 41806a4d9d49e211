namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the MessageTemplate1 entity</summary>
	public enum MessageTemplate1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		///<summary>MessageText. </summary>
		MessageText,
		///<summary>MessageTypeId. </summary>
		MessageTypeId,
		///<summary>PatternCode. </summary>
		PatternCode,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 9. Id is 0 in both lists, but every other field moves.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the MessageTemplateEntity</summary>
	public enum MessageTemplateFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>MessageText. </summary>
		MessageText,
		///<summary>MessageTypeId. </summary>
		MessageTypeId,
		///<summary>PatternCode. </summary>
		PatternCode,
		///<summary>Title. </summary>
		Title,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// For example, Title is 1 above and 6 here. Convert between the lists by name.
		/// </summary>
		AmountOfFields
	}
}
