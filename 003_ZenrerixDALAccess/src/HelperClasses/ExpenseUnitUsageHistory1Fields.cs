/*
 * Builds, for each column of the expense unit usage history entity, an LLBLGen EntityField2 object
 * used to write filters, sorts and projections. Each static property passes its own member of
 * ExpenseUnitUsageHistory1FieldIndex to EntityFieldFactory.Create and casts the result to
 * EntityField2. The class keeps no fields or cache of its own, so no property depends on another
 * or on call order.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExpenseUnitUsageHistoryEntity</summary>
	public class ExpenseUnitUsageHistory1Fields
	{
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The explicit cast throws InvalidCastException at run time if the factory hands back
			// an object that is not an EntityField2. Every property below uses the same cast and
			// carries the same risk.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.Id);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.UnitId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// The property name and the enum member must match exactly, trailing underscore
			// included. Renaming one without the other stops the build, because the index is
			// referenced by name.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.UnitId_);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.GroupId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.GroupId_);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.CostKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.CostKindId);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// The property holds no link to the cost entity's own fields. It creates only this
			// entity's CostId field, so a join on it still needs the matching field from the other
			// entity.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.CostId);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.CounterNumber field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CounterNumber
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.CounterNumber);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.Usage field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Usage
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.Usage);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// UnitIdnew and UnitId_ use separate index members. A filter on one therefore has no
			// effect on the column behind the other.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.UnitIdnew);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The four audit properties, from here to UpdatePersonId, work like every other
			// property: each reads its own index member. None of them sets or reads a value by
			// itself.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ExpenseUnitUsageHistory1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistory1FieldIndex.UpdatePersonId);}
		}
	}
}
