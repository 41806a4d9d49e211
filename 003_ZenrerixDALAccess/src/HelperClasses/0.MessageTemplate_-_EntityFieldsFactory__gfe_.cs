using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MessageTemplateEntity</summary>
	public class MessageTemplateFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			// Fields here come from MessageTemplateFieldIndex. Id in MessageTypeFields is a
			// different field even though the name is the same.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.InsertDate);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertPersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.InsertPersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field MessageText.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MessageText 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.MessageText);}
		}

		/// <summary>Gets the EntityField2 object for the field MessageTypeId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MessageTypeId 
		{
			// MessageTypeId belongs to the template entity. MessageTypeFields.Id is a separate
			// field built from MessageTypeFieldIndex; relating the two in a query needs both
			// fields.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.MessageTypeId);}
		}

		/// <summary>Gets the EntityField2 object for the field PatternCode.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PatternCode 
		{
			// PatternCode is used as it stands. Each property name must match its member in
			// MessageTemplateFieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.PatternCode);}
		}

		/// <summary>Gets the EntityField2 object for the field Title.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.Title);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdateDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.UpdateDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdatePersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MessageTemplateFieldIndex.UpdatePersonId);}
		}
		#endregion
	}
}
