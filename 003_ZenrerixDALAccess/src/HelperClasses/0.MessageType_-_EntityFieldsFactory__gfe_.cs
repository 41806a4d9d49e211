using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MessageTypeEntity</summary>
	public class MessageTypeFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			// Every read calls EntityFieldFactory.Create with a MessageTypeFieldIndex value, and
			// the cast to EntityField2 throws if another type is returned.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.InsertDate);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertPersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.InsertPersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field Title.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title 
		{
			// Title here is built from MessageTypeFieldIndex. MessageTemplateFields.Title is a
			// different field.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.Title);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdateDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.UpdateDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdatePersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTypeFieldIndex.UpdatePersonId);}
		}
		#endregion
	}
}
