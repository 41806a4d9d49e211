using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MessageTemplate1Entity</summary>
	public class MessageTemplate1Fields
	{
		/// <summary>Creates a new MessageTemplate1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// A new instance per read means two uses in one query are distinct objects, which
			// matters when one gets an alias or an object alias and the other must not.
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.Id);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.Title);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.MessageText field instance</summary>
		public static EntityField2 MessageText
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.MessageText);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.MessageTypeId field instance</summary>
		public static EntityField2 MessageTypeId
		{
			// MessageTypeId is the field to join or filter on when templates are read together
			// with MessageType1Fields rows.
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.MessageTypeId);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.PatternCode field instance</summary>
		public static EntityField2 PatternCode
		{
			// PatternCode is read through the same factory path as every other column; nothing
			// here restricts or checks its content.
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.PatternCode);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// The Insert and Update date and person fields repeat across these classes, so a
			// filter built from one class's field applies only to that entity's table.
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			// UpdateDate and UpdatePersonId are read independently, so nothing here keeps a filter
			// on one in step with the other.
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new MessageTemplate1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageTemplate1FieldIndex.UpdatePersonId);}
		}
	}
}
