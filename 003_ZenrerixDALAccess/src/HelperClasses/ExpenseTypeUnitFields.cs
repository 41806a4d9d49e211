using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the ExpenseTypeUnitEntity Entity</summary>
	public class ExpenseTypeUnitFields
	{
		/// <summary>Returns a EntityField instance for the field: CostKindId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			// CostKindId and GroupId match the field names used in
			// ExpenseTypeDivisionMethodFields. A unit assignment can be joined to its division
			// rule on both fields together.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnitFieldIndex.CostKindId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: GroupId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnitFieldIndex.GroupId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Id</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnitFieldIndex.Id);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitId_</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// UnitId_ and UnitIdnew are two separate fields. Filtering on one does not constrain
			// the other, so a query must pick the field that actually holds the unit key it needs.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnitFieldIndex.UnitId_);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitIdnew</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// UnitIdnew is also the name used in the portion and usage-history classes, so joins
			// across those entities can match on it.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnitFieldIndex.UnitIdnew);	}
		}
		
	}
}
