namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CheckBookEntity</summary>
	public class CheckBook1Fields
	{
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.Id);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'Title'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.Title);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'AccountId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.AccountId);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'IssueDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IssueDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.IssueDate);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'StartNumber'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StartNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.StartNumber);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'EndNumber'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.EndNumber);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.InsertDate);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new CheckBook1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CheckBook1FieldIndex.UpdatePersonId);}}
	}
}
