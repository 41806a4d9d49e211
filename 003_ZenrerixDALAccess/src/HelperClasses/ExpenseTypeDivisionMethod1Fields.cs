/*
 * Builds EntityField2 objects for the twenty-nine fields of ExpenseTypeDivisionMethod1Entity that
 * this class exposes, for filtering, sorting or projecting that entity through LLBLGen. Each
 * static getter passes a single ExpenseTypeDivisionMethod1FieldIndex value to
 * EntityFieldFactory.Create and casts the result to EntityField2. The getters come in three sets
 * with the suffixes ForAllUnit, ForNonemptyUnit and ForSpecifiedUnits, each set using the same
 * five prefixes. These are followed by the Calc getters, their Percent partners and one Weight
 * partner, four Insert/Update getters and a trailing DivideSubscriptionSeparately getter. No state
 * is kept, so the order of calls is free.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExpenseTypeDivisionMethod1Entity</summary>
	public class ExpenseTypeDivisionMethod1Fields
	{
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CostKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			// Every member is static, so no instance of this class is needed. The class keeps no
			// fields, so each read goes straight to the factory with the given index value.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CostKindId);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			// A direct cast is used. A factory result of another type throws InvalidCastException
			// when the property is read, and a null result is returned as null.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.GroupId);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByUnitCountForAllUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForAllUnit
		{
			// The five ForAllUnit getters differ only in the enum value they pass. Mixing up two
			// of them would make a filter test the wrong column with no compile error, since all
			// of them return the same type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForAllUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByMetrazhForAllUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForAllUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForAllUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonForAllUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForAllUnit
		{
			// Comparing the result with a value, as in ByPersonForAllUnit == someValue, yields an
			// LLBLGen predicate through EntityField2's operator overloads rather than a bool.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonForAllUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByStageForAllUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForAllUnit
		{
			// ByStageForAllUnit and ByPersonStageForAllUnit are separate columns with separate
			// enum members, and a predicate on one says nothing about the other.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByStageForAllUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonStageForAllUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForAllUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForAllUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByUnitCountForNonemptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForNonemptyUnit
		{
			// The ForNonemptyUnit set repeats the ForAllUnit prefixes in the same order:
			// ByUnitCount, ByMetrazh, ByPerson, ByStage, ByPersonStage. Each is paired with its
			// own enum member.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForNonemptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByMetrazhForNonemptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForNonemptyUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForNonemptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonForNonemptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForNonemptyUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonForNonemptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByStageForNonemptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForNonemptyUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByStageForNonemptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonStageForNonemptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForNonemptyUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForNonemptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByUnitCountForSpecifiedUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForSpecifiedUnits
		{
			// This set ends in the plural Units, while the other two sets end in Unit. Names must
			// be typed exactly as shown when these fields are referenced.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForSpecifiedUnits);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByMetrazhForSpecifiedUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForSpecifiedUnits
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForSpecifiedUnits);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonForSpecifiedUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForSpecifiedUnits
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonForSpecifiedUnits);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByStageForSpecifiedUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForSpecifiedUnits
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByStageForSpecifiedUnits);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.ByPersonStageForSpecifiedUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForSpecifiedUnits
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForSpecifiedUnits);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForEmptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnit
		{
			// The three Calc getters name EmptyUnit, NonEmptyUnit and SomeUnit. NonEmptyUnit here
			// has a capital E, while the ForNonemptyUnit getters above use a lower-case e, so
			// callers must match each spelling exactly.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForNonEmptyUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForNonEmptyUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForNonEmptyUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForSomeUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForSomeUnit
		{
			// CalcForSomeUnit is read on its own. Nothing here ties it to the ForSpecifiedUnits
			// getters, so any link between them is up to callers that use both.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForSomeUnit);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForEmptyUnitPercent field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnitPercent
		{
			// Each Percent getter is a separate field from its Calc partner, with its own enum
			// member, so filtering on one does not touch the other.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnitPercent);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForNonEmptyUnitPercent field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForNonEmptyUnitPercent
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForNonEmptyUnitPercent);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForSomeUnitPercent field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForSomeUnitPercent
		{
			// The Percent getters can be used in sort clauses as well as filters, since
			// EntityField2 is the type LLBLGen sort expressions are built from.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForSomeUnitPercent);}
		}

		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.CalcForEmptyUnitWeight field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnitWeight
		{
			// CalcForEmptyUnitWeight is the only Weight getter in this class; there is no NonEmpty
			// or Some counterpart here.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnitWeight);}
		}

		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// This getter, like each of the others, only names a column and applies no default or
			// current time. Any value used in a filter on it comes from the caller.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			// Getter order here need not follow the enum order. The enum value each getter passes
			// is what picks the column, not the getter's place in the class.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.UpdatePersonId);}
		}

		/// <summary>Creates a new ExpenseTypeDivisionMethod1Entity.DivideSubscriptionSeparately field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DivideSubscriptionSeparately
		{
			// The class stores nothing, so changes a caller makes to the returned object, such as
			// an alias or an expression, stay with that object. The next read of this property
			// does not see them.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethod1FieldIndex.DivideSubscriptionSeparately);}
		}
	}
}
