using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the ExpenseUnitPortionBasedOnParameterEntity Entity</summary>
	public class ExpenseUnitPortionBasedOnParameterFields
	{
		/// <summary>Returns a EntityField instance for the field: Amount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount is one unit's portion, held together with the inputs it depends on, namely
			// DaysNumber and UnitPersonCount on the same row.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.Amount);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CostId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// Each row refers both to a CostId and a DuesId, so filtering on only one of them may
			// return portions that belong to several of the other.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.CostId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: DaysNumber</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DaysNumber
		{
			// DaysNumber and UnitPersonCount are stored on the row itself, so querying them
			// returns the values recorded on that row rather than the unit's current data.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.DaysNumber);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: DuesId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.DuesId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Id</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.Id);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.InsertDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertPersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.InsertPersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: PersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.PersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitIdnew</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// This class exposes only UnitIdnew, with no UnitId_ field, so joins to
			// ExpenseTypeUnit or usage history must use UnitIdnew.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.UnitIdnew);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UnitPersonCount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitPersonCount
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.UnitPersonCount);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdateDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.UpdateDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdatePersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameterFieldIndex.UpdatePersonId);	}
		}
		
	}
}
