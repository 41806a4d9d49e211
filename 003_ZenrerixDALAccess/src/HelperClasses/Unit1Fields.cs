namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Unit's fields</summary>
	public class Unit1Fields
	{
		/// <summary>Creates a new Unit1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.Id); }}
		/// <summary>Creates a new Unit1Fields.UnitName field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitName { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.UnitName); }}
		/// <summary>Creates a new Unit1Fields.Metraj field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Metraj { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.Metraj); }}
		/// <summary>Creates a new Unit1Fields.IsEmpty field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsEmpty { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.IsEmpty); }}
		/// <summary>Creates a new Unit1Fields.NoCharge field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NoCharge { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.NoCharge); }}
		/// <summary>Creates a new Unit1Fields.Stage field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Stage { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.Stage); }}
		/// <summary>Creates a new Unit1Fields.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.GroupId); }}
		/// <summary>Creates a new Unit1Fields.RoomCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoomCount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.RoomCount); }}
		/// <summary>Creates a new Unit1Fields.GeoPlace field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GeoPlace { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.GeoPlace); }}
		/// <summary>Creates a new Unit1Fields.PostalCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PostalCode { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.PostalCode); }}
		/// <summary>Creates a new Unit1Fields.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.Description); }}
		/// <summary>Creates a new Unit1Fields.SerialofWaterCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofWaterCounter { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.SerialofWaterCounter); }}
		/// <summary>Creates a new Unit1Fields.SerialofGasCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofGasCounter { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.SerialofGasCounter); }}
		/// <summary>Creates a new Unit1Fields.SerialofElectricCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofElectricCounter { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.SerialofElectricCounter); }}
		/// <summary>Creates a new Unit1Fields.Tel field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Tel { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.Tel); }}
		/// <summary>Creates a new Unit1Fields.DefaultChargeAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DefaultChargeAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.DefaultChargeAmount); }}
		/// <summary>Creates a new Unit1Fields.UnitCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitCode { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.UnitCode); }}
		/// <summary>Creates a new Unit1Fields.OwnerPaymentCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OwnerPaymentCode { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.OwnerPaymentCode); }}
		/// <summary>Creates a new Unit1Fields.TenantPaymentCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TenantPaymentCode { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.TenantPaymentCode); }}
		/// <summary>Creates a new Unit1Fields.GasBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GasBillingId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.GasBillingId); }}
		/// <summary>Creates a new Unit1Fields.WaterBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 WaterBillingId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.WaterBillingId); }}
		/// <summary>Creates a new Unit1Fields.ElectricityBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ElectricityBillingId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.ElectricityBillingId); }}
		/// <summary>Creates a new Unit1Fields.PhoneBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PhoneBillingId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.PhoneBillingId); }}
		/// <summary>Creates a new Unit1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.InsertDate); }}
		/// <summary>Creates a new Unit1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.InsertPersonId); }}
		/// <summary>Creates a new Unit1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.UpdateDate); }}
		/// <summary>Creates a new Unit1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Unit1FieldIndex.UpdatePersonId); }}
	}
}
