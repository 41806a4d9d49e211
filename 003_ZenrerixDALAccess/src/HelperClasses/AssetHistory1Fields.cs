namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity AssetHistoryEntity</summary>
	public class AssetHistory1Fields
	{
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.Id);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'ActionDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ActionDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.ActionDate);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'Action'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Action { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.Action);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'CountAmount'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CountAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.CountAmount);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'PersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.PersonId);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'CostId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.CostId);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'AssetserialId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetserialId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.AssetserialId);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'AssetId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.AssetId);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetHistory1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetHistory1FieldIndex.UpdatePersonId);}}
	}
}
