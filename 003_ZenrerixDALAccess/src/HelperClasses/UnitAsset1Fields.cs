namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity UnitAsset's fields</summary>
	public class UnitAsset1Fields
	{
		/// <summary>Creates a new UnitAsset1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.Id); }}
		/// <summary>Creates a new UnitAsset1Fields.AssetTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.AssetTypeId); }}
		/// <summary>Creates a new UnitAsset1Fields.UnitId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.UnitId_); }}
		/// <summary>Creates a new UnitAsset1Fields.GroupId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.GroupId_); }}
		/// <summary>Creates a new UnitAsset1Fields.Number field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.Number); }}
		/// <summary>Creates a new UnitAsset1Fields.Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.Comment); }}
		/// <summary>Creates a new UnitAsset1Fields.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.UnitIdnew); }}
		/// <summary>Creates a new UnitAsset1Fields.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.Amount); }}
		/// <summary>Creates a new UnitAsset1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.InsertDate); }}
		/// <summary>Creates a new UnitAsset1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.InsertPersonId); }}
		/// <summary>Creates a new UnitAsset1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.UpdateDate); }}
		/// <summary>Creates a new UnitAsset1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAsset1FieldIndex.UpdatePersonId); }}
	}
}
