using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MonthlyChargeFormulaUnitAssetEntity</summary>
	public class MonthlyChargeFormulaUnitAssetFields
	{
		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount is created on every read, just as the formula fields are, so changes made to
			// one returned instance stay local to that query.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.Amount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			// GroupId here matches the column of the same name in MonthlyChargeFormulaFields,
			// which makes it the usual link between asset rules and a formula group.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.GroupId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.Id)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.MoreThanToApply field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MoreThanToApply
		{
			// MoreThanToApply is used as an ordinary column in predicates; this accessor applies
			// no comparison logic of its own.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.MoreThanToApply)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.UnitAssetTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitAssetTypeId
		{
			// UnitAssetTypeId is the field to filter on when limiting results to one asset type.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.UnitAssetTypeId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaUnitAssetEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAssetFieldIndex.UpdatePersonId)); }
		}

	}
}
