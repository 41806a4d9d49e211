using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MonthlyChargeFormulaUnitAsset1Entity</summary>
	public class MonthlyChargeFormulaUnitAsset1Fields
	{
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// A new field per read lets the same column appear more than once in a query with
			// different aliases.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.Id);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// Amount here belongs to the per-asset row and is not the same column as any amount
			// field of MonthlyChargeFormula1Fields.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.Amount);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			// GroupId links these rows to MonthlyChargeFormula1Fields.GroupId, so a join on the
			// two fields lines per-asset rows up with their formula.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.GroupId);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.UnitAssetTypeId field instance</summary>
		public static EntityField2 UnitAssetTypeId
		{
			// UnitAssetTypeId is the column to filter on when looking up the row for one asset
			// type within a group.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.UnitAssetTypeId);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.MoreThanToApply field instance</summary>
		public static EntityField2 MoreThanToApply
		{
			// MoreThanToApply is a separate column from Amount, so a query may filter on either
			// one without the other.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.MoreThanToApply);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new MonthlyChargeFormulaUnitAsset1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaUnitAsset1FieldIndex.UpdatePersonId);}
		}
	}
}
