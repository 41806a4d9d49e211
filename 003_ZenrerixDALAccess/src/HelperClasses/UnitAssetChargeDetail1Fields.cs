namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity UnitAssetChargeDetail's fields</summary>
	public class UnitAssetChargeDetail1Fields
	{
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.Id); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.UnitAssetTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitAssetTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.UnitAssetTypeId); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.UnitAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.UnitAmount); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.Count field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Count { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.Count); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.TotalAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.TotalAmount); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.UnitIdnew); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.DaysNumber field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DaysNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.DaysNumber); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.DuesId); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.PersonId); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.ChargeDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChargeDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.ChargeDate); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.InsertDate); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.InsertPersonId); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.UpdateDate); }}
		/// <summary>Creates a new UnitAssetChargeDetail1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetChargeDetail1FieldIndex.UpdatePersonId); }}
	}
}
