namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the Note1 entity</summary>
	public enum Note1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		///<summary>Body. </summary>
		Body,
		///<summary>ShowInStart. </summary>
		ShowInStart,
		///<summary>ReminderDate. </summary>
		ReminderDate,
		///<summary>ReminderDaysBefore. </summary>
		ReminderDaysBefore,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 10. ReminderDate (4) comes just before ReminderDaysBefore (5).
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the NoteEntity</summary>
	public enum NoteFieldIndex
	{
		///<summary>Body. </summary>
		Body,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>ReminderDate. </summary>
		ReminderDate,
		///<summary>ReminderDaysBefore. </summary>
		ReminderDaysBefore,
		///<summary>ShowInStart. </summary>
		ShowInStart,
		///<summary>Title. </summary>
		Title,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetical order puts Body at 0 and Title at 7. Id moves from 0 to 1.
		/// </summary>
		AmountOfFields
	}
}
