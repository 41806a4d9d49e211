using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity NoteEntity</summary>
	public class NoteFields
	{
		/// <summary>Creates a new NoteEntity.Body field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Body
		{
			// Each read returns a new field instance for the note body, so a sort or alias set on
			// it does not carry over to later queries.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.Body)); }
		}

		/// <summary>Creates a new NoteEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.Id)); }
		}

		/// <summary>Creates a new NoteEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new NoteEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new NoteEntity.ReminderDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReminderDate
		{
			// ReminderDate and ReminderDaysBefore are separate columns. Any date arithmetic that
			// combines them has to be done in the query or in the calling code, not here.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.ReminderDate)); }
		}

		/// <summary>Creates a new NoteEntity.ReminderDaysBefore field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReminderDaysBefore
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.ReminderDaysBefore)); }
		}

		/// <summary>Creates a new NoteEntity.ShowInStart field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ShowInStart
		{
			// ShowInStart is exposed like any other column, so filtering on it needs an explicit
			// predicate from the caller.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.ShowInStart)); }
		}

		/// <summary>Creates a new NoteEntity.Title field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.Title)); }
		}

		/// <summary>Creates a new NoteEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new NoteEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(NoteFieldIndex.UpdatePersonId)); }
		}

	}
}
