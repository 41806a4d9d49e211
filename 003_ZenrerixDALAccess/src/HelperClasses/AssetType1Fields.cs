namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity AssetTypeEntity</summary>
	public class AssetType1Fields
	{
		/// <summary>Creates a new AssetType1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.Id);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'Title'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.Title);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'TopGroup'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TopGroup { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.TopGroup);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'Group'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Group { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.Group);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetType1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetType1FieldIndex.UpdatePersonId);}}
	}
}
