using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Note1Entity</summary>
	public class Note1Fields
	{
		/// <summary>Creates a new Note1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// The factory is called on every read, so this getter never returns one shared field
			// object.
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.Id);}
		}
		/// <summary>Creates a new Note1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.Title);}
		}
		/// <summary>Creates a new Note1Entity.Body field instance</summary>
		public static EntityField2 Body
		{
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.Body);}
		}
		/// <summary>Creates a new Note1Entity.ShowInStart field instance</summary>
		public static EntityField2 ShowInStart
		{
			// ShowInStart is its own column, so a query for notes shown at start filters this
			// field alone.
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.ShowInStart);}
		}
		/// <summary>Creates a new Note1Entity.ReminderDate field instance</summary>
		public static EntityField2 ReminderDate
		{
			// ReminderDate and ReminderDaysBefore are separate columns, so code that wants notes
			// due for a reminder has to combine both in its own predicate.
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.ReminderDate);}
		}
		/// <summary>Creates a new Note1Entity.ReminderDaysBefore field instance</summary>
		public static EntityField2 ReminderDaysBefore
		{
			// ReminderDaysBefore holds its own value, so a change to ReminderDate does not reach
			// it.
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.ReminderDaysBefore);}
		}
		/// <summary>Creates a new Note1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// These audit fields match the ones in the other classes by name only; each targets
			// the Note1 table through its enum.
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new Note1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new Note1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new Note1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Note1FieldIndex.UpdatePersonId);}
		}
	}
}
