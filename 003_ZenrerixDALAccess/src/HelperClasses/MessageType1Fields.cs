using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MessageType1Entity</summary>
	public class MessageType1Fields
	{
		/// <summary>Creates a new MessageType1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Id here is distinct from MessageTemplate1Fields.Id even though both properties share
			// a name; the enum type passed in selects the table.
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.Id);}
		}
		/// <summary>Creates a new MessageType1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			// Title exists on both message classes, so code that mixes them must qualify the class
			// to avoid filtering the wrong table.
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.Title);}
		}
		/// <summary>Creates a new MessageType1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// Each audit field returns a fresh instance, so setting an alias on it for one query
			// leaves later reads unaltered.
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new MessageType1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new MessageType1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new MessageType1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MessageType1FieldIndex.UpdatePersonId);}
		}
	}
}
