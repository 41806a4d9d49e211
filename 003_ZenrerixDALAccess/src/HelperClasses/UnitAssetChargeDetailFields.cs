using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity UnitAssetChargeDetailEntity</summary>
	public class UnitAssetChargeDetailFields
	{
		/// <summary>Creates a new UnitAssetChargeDetailEntity.ChargeDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChargeDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.ChargeDate)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.Count field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Count
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.Count)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.DaysNumber field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DaysNumber
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.DaysNumber)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.DuesId)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.Id)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.PersonId)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.TotalAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.TotalAmount)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.UnitAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.UnitAmount)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.UnitAssetTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitAssetTypeId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.UnitAssetTypeId)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.UnitIdnew)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new UnitAssetChargeDetailEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(UnitAssetChargeDetailFieldIndex.UpdatePersonId)); }
		}
	}
}
