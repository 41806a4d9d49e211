/*
 * Gives out EntityField2 objects for the twelve fields of
 * ExpenseUnitPortionBasedOnParameter1Entity exposed here, so queries on that entity can filter,
 * sort or project by them. Each static getter hands one
 * ExpenseUnitPortionBasedOnParameter1FieldIndex value to EntityFieldFactory.Create and casts the
 * result. Nothing is stored, so the getters are independent and can be called in any order.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExpenseUnitPortionBasedOnParameter1Entity</summary>
	public class ExpenseUnitPortionBasedOnParameter1Fields
	{
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The cast to EntityField2 throws InvalidCastException if the factory returns another
			// type, and lets a null through as null.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount, like every field here, can be an operand of EntityField2's operator
			// overloads. Amount > 0 builds a predicate object for a filter, not a bool.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// UnitIdnew is used as spelled, with a lower-case new. The enum member passed has the
			// same spelling, and a reference with other casing will not compile.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.UnitIdnew);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.UnitPersonCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitPersonCount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.UnitPersonCount);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.DaysNumber field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DaysNumber
		{
			// No field is kept, so each read of DaysNumber goes back to the factory. A caller that
			// changes the returned object, for example with an alias, affects only that object.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.DaysNumber);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.DuesId);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			// The enum value passed decides the column, and the property name is only for callers.
			// Renaming PersonId changes nothing in the generated SQL, while changing its enum
			// member would.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The last four getters repeat the same pattern. A new column on this entity needs a
			// matching enum member and a getter added by hand, since none here is made from the
			// enum.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1Entity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseUnitPortionBasedOnParameter1FieldIndex.UpdatePersonId);}
		}
	}
}
