using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the ExpenseUnitUsageHistoryEntity Entity</summary>
	public class ExpenseUnitUsageHistoryFields
	{
		/// <summary>Returns a EntityField instance for the field: CostId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// Rows carry both CostId and CostKindId, so usage can be filtered by a single cost or
			// by a whole kind of cost.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.CostId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CostKindId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.CostKindId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CounterNumber</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CounterNumber
		{
			// CounterNumber separates rows when one unit has more than one meter for the same
			// cost.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.CounterNumber);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: GroupId_</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			// Here the group field is named GroupId_, not GroupId as in ExpenseTypeUnitFields.
			// Code that joins the two must map the names by hand.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.GroupId_);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Id</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.Id);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.InsertDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertPersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.InsertPersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitId_</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// Both unit fields exist here too. Choose the same one that the joined entity uses.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.UnitId_);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitIdnew</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.UnitIdnew);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdateDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.UpdateDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdatePersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.UpdatePersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Usage</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Usage
		{
			// Usage is the only measured value in this class. Any totals across units have to be
			// aggregated from this field.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitUsageHistoryFieldIndex.Usage);	}
		}
		
	}
}
