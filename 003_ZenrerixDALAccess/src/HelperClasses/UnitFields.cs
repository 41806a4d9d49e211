using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity UnitEntity</summary>
	public class UnitFields
	{
		/// <summary>Creates a new UnitEntity.DefaultChargeAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DefaultChargeAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.DefaultChargeAmount)); }
		}

		/// <summary>Creates a new UnitEntity.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.Description)); }
		}

		/// <summary>Creates a new UnitEntity.ElectricityBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ElectricityBillingId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.ElectricityBillingId)); }
		}

		/// <summary>Creates a new UnitEntity.GasBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GasBillingId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.GasBillingId)); }
		}

		/// <summary>Creates a new UnitEntity.GeoPlace field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GeoPlace
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.GeoPlace)); }
		}

		/// <summary>Creates a new UnitEntity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.GroupId)); }
		}

		/// <summary>Creates a new UnitEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.Id)); }
		}

		/// <summary>Creates a new UnitEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new UnitEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new UnitEntity.IsEmpty field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsEmpty
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.IsEmpty)); }
		}

		/// <summary>Creates a new UnitEntity.Metraj field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Metraj
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.Metraj)); }
		}

		/// <summary>Creates a new UnitEntity.NoCharge field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NoCharge
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.NoCharge)); }
		}

		/// <summary>Creates a new UnitEntity.OwnerPaymentCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OwnerPaymentCode
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.OwnerPaymentCode)); }
		}

		/// <summary>Creates a new UnitEntity.PhoneBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PhoneBillingId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.PhoneBillingId)); }
		}

		/// <summary>Creates a new UnitEntity.PostalCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PostalCode
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.PostalCode)); }
		}

		/// <summary>Creates a new UnitEntity.RoomCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoomCount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.RoomCount)); }
		}

		/// <summary>Creates a new UnitEntity.SerialofElectricCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofElectricCounter
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.SerialofElectricCounter)); }
		}

		/// <summary>Creates a new UnitEntity.SerialofGasCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofGasCounter
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.SerialofGasCounter)); }
		}

		/// <summary>Creates a new UnitEntity.SerialofWaterCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofWaterCounter
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.SerialofWaterCounter)); }
		}

		/// <summary>Creates a new UnitEntity.Stage field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Stage
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.Stage)); }
		}

		/// <summary>Creates a new UnitEntity.Tel field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Tel
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.Tel)); }
		}

		/// <summary>Creates a new UnitEntity.TenantPaymentCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TenantPaymentCode
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.TenantPaymentCode)); }
		}

		/// <summary>Creates a new UnitEntity.UnitCode field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitCode
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.UnitCode)); }
		}

		/// <summary>Creates a new UnitEntity.UnitName field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitName
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.UnitName)); }
		}

		/// <summary>Creates a new UnitEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new UnitEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.UpdatePersonId)); }
		}

		/// <summary>Creates a new UnitEntity.WaterBillingId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 WaterBillingId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitFieldIndex.WaterBillingId)); }
		}
	}
}
