using System.Data.SqlTypes;
using System;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Log1Entity</summary>
	public class Log1Fields
	{
		/// <summary>Creates a new Log1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each read builds a new field object through the factory, so filters or sort clauses
			// that change it never alter what a later read returns.
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.Id);}
		}
		/// <summary>Creates a new Log1Entity.ItemId field instance</summary>
		public static EntityField2 ItemId
		{
			// The cast to EntityField2 holds only while the factory hands back adapter-style
			// fields for this index enum.
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.ItemId);}
		}
		/// <summary>Creates a new Log1Entity.Section field instance</summary>
		public static EntityField2 Section
		{
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.Section);}
		}
		/// <summary>Creates a new Log1Entity.Action field instance</summary>
		public static EntityField2 Action
		{
			// A property named Action exists alongside System.Action in a file that imports
			// System, so a bare Action in this class resolves to this member, not the delegate
			// type.
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.Action);}
		}
		/// <summary>Creates a new Log1Entity.ActionDate field instance</summary>
		public static EntityField2 ActionDate
		{
			// ActionDate and ActionTime are separate columns, so an ordering by moment of action
			// needs both fields in the sort clause, date first.
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.ActionDate);}
		}
		/// <summary>Creates a new Log1Entity.ActionTime field instance</summary>
		public static EntityField2 ActionTime
		{
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.ActionTime);}
		}
		/// <summary>Creates a new Log1Entity.UserId field instance</summary>
		public static EntityField2 UserId
		{
			// The index passed here must match the entity's field order; reordering the enum
			// without regenerating points every getter at the wrong column.
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.UserId);}
		}
		/// <summary>Creates a new Log1Entity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(Log1FieldIndex.Description);}
		}
	}
}
