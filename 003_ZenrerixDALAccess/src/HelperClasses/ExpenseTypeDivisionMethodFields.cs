using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the ExpenseTypeDivisionMethodEntity Entity</summary>
	public class ExpenseTypeDivisionMethodFields
	{
		/// <summary>Returns a EntityField instance for the field: ByMetrazhForAllUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForAllUnit
		{
			// Each getter calls the factory on every access, so every read yields a fresh
			// EntityField2 instance. Setting an alias or an expression on it does not carry over
			// to the next read, so hold the returned object in a local when the same configured
			// field is needed in more than one place in a query.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForAllUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByMetrazhForNonemptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForNonemptyUnit
		{
			// The cast to EntityField2 relies on EntityFieldFactory.Create returning that concrete
			// type for this index. If the factory ever returned another field type, this getter
			// would throw InvalidCastException at runtime, not at compile time.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForNonemptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByMetrazhForSpecifiedUnits</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByMetrazhForSpecifiedUnits
		{
			// The field is chosen only by the enum member passed here. Renaming or reordering
			// ExpenseTypeDivisionMethodFieldIndex without keeping these names in step changes
			// which column the property points to.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForSpecifiedUnits);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonForAllUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForAllUnit
		{
			// The ByMetrazh, ByPerson, ByPersonStage, ByStage and ByUnitCount fields each come in
			// AllUnit, NonemptyUnit and SpecifiedUnits forms. A query that tests one division
			// basis usually has to reference all three forms of that basis.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonForAllUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonForNonemptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForNonemptyUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonForNonemptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonForSpecifiedUnits</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonForSpecifiedUnits
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonForSpecifiedUnits);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonStageForAllUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForAllUnit
		{
			// ByPersonStage is a field of its own, separate from ByPerson and ByStage, and
			// filtering on either of those two does not cover it.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForAllUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonStageForNonemptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForNonemptyUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForNonemptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByPersonStageForSpecifiedUnits</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByPersonStageForSpecifiedUnits
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForSpecifiedUnits);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByStageForAllUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForAllUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByStageForAllUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByStageForNonemptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForNonemptyUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByStageForNonemptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByStageForSpecifiedUnits</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByStageForSpecifiedUnits
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByStageForSpecifiedUnits);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByUnitCountForAllUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForAllUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForAllUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByUnitCountForNonemptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForNonemptyUnit
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForNonemptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ByUnitCountForSpecifiedUnits</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ByUnitCountForSpecifiedUnits
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForSpecifiedUnits);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForEmptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnit
		{
			// CalcForEmptyUnit is paired with a Percent field and a Weight field.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForEmptyUnitPercent</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnitPercent
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitPercent);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForEmptyUnitWeight</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForEmptyUnitWeight
		{
			// The Weight field exists only for the empty-unit case. CalcForNonEmptyUnit and
			// CalcForSomeUnit have a Percent field but no Weight field.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitWeight);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForNonEmptyUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForNonEmptyUnit
		{
			// CalcForNonEmptyUnit has a Percent companion, shown next. Read the two together when
			// building a filter.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForNonEmptyUnitPercent</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForNonEmptyUnitPercent
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnitPercent);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForSomeUnit</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForSomeUnit
		{
			// CalcForSomeUnit has a Percent companion, shown next. Read the two together when
			// building a filter.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnit);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CalcForSomeUnitPercent</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CalcForSomeUnitPercent
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnitPercent);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CostKindId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			// This class has no Id field. Rows are therefore told apart only by fields such as
			// CostKindId and GroupId, so a lookup by a single key field may not be unique.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.CostKindId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: DivideSubscriptionSeparately</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DivideSubscriptionSeparately
		{
			// DivideSubscriptionSeparately lives on the same row as the division flags, so it
			// applies per CostKindId and GroupId pair.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.DivideSubscriptionSeparately);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: GroupId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.GroupId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The insert and update audit fields here, and in the classes below, follow the same
			// InsertDate, InsertPersonId, UpdateDate, UpdatePersonId pattern.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.InsertDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertPersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.InsertPersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdateDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.UpdateDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdatePersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExpenseTypeDivisionMethodFieldIndex.UpdatePersonId);	}
		}
		
	}
}
