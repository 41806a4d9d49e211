/*
 * Exposes one static read-only property per column of the monthly charge formula entity, each
 * returning an LLBLGen EntityField2 that callers can use in predicates, sort clauses or fetch
 * projections. The class keeps no fields of its own. Every getter passes a
 * MonthlyChargeFormulaFieldIndex value to EntityFieldFactory.Create and casts the result, so the
 * enum member and the factory together decide which column comes back. Nothing is cached here, so
 * each read of a property is a separate factory call, and no order of calls between properties is
 * needed.
 */
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MonthlyChargeFormulaEntity</summary>
	public class MonthlyChargeFormulaFields
	{
		/// <summary>Creates a new MonthlyChargeFormulaEntity.AddingUnitCodeToMonthlyChargeAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AddingUnitCodeToMonthlyChargeAmount
		{
			// The cast is a direct one rather than an "as" conversion, so if the factory returned
			// an object that is not an EntityField2 this getter would throw InvalidCastException
			// instead of handing back null.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.AddingUnitCodeToMonthlyChargeAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.ConstantChargeAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ConstantChargeAmount
		{
			// Only the enum argument differs between these getters. Adding a column means adding a
			// matching MonthlyChargeFormulaFieldIndex member and a getter that passes it in the
			// same way.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.ConstantChargeAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.ConstantChargeOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ConstantChargeOn
		{
			// Because this is a property and not a stored field, two reads of ConstantChargeOn in
			// one expression are two factory calls. Code that needs one object for both uses
			// should read the property once and keep the result in a local.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.ConstantChargeOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.EmptyUnitsChargeConstantAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmptyUnitsChargeConstantAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeConstantAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.EmptyUnitsChargeOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmptyUnitsChargeOn
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.EmptyUnitsChargePerMeterAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmptyUnitsChargePerMeterAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.EmptyUnitsChargePerMeterAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedAmount
		{
			// The returned field works with LLBLGen's field operators. For example, comparing
			// FloorBasedAmount with a value gives a filter predicate for a fetch; the getter
			// itself knows nothing of the value it will later be compared with.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedAmountMultiplyFloorCoefficient field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedAmountMultiplyFloorCoefficient
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyFloorCoefficient)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedAmountMultiplyMeter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedAmountMultiplyMeter
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyMeter)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedAmountMultiplyNumberOfPeople field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedAmountMultiplyNumberOfPeople
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyNumberOfPeople)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedAmountPerFloor field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedAmountPerFloor
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedAmountPerFloor)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.FloorBasedOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FloorBasedOn
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.FloorBasedOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			// GroupId goes through the same factory path as every other column, so a filter on it
			// is built exactly like one on an amount column. No checking of ids happens at this
			// point.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.GroupId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The enum value passed here is the only thing that ties the result to the Id column.
			// Passing a different MonthlyChargeFormulaFieldIndex member would still compile and
			// quietly return another column of the same type, so the argument must match the
			// property name.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.Id)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The audit columns InsertDate, InsertPersonId, UpdateDate and UpdatePersonId get no
			// special treatment in this class. Any filling of their values happens outside these
			// getters.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.MeterBasedAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MeterBasedAmount
		{
			// The property is static, so callers write MonthlyChargeFormulaFields.MeterBasedAmount
			// with no instance. The class still has the implicit public constructor, but an
			// instance exposes nothing the static members do not.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.MeterBasedAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.MeterBasedCalculateForMinAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MeterBasedCalculateForMinAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.MeterBasedCalculateForMinOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MeterBasedCalculateForMinOn
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.MeterBasedOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MeterBasedOn
		{
			// The getter reads no mutable state of this class. Concurrent reads from several
			// threads involve nothing shared here beyond the factory call itself.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.MeterBasedOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.NumberOfPeopleBasedAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfPeopleBasedAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.NumberOfPeopleBasedCalculateForMinNumber field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfPeopleBasedCalculateForMinNumber
		{
			// The getters are listed alphabetically by name. Their order in this class has no
			// bearing on the values of the enum members they pass, so reordering or inserting
			// getters changes no behaviour.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinNumber)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.NumberOfPeopleBasedCalculateForMinOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfPeopleBasedCalculateForMinOn
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.NumberOfPeopleBasedOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfPeopleBasedOn
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.Rounding field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Rounding
		{
			// Rounding and RoundingAmount map to separate enum members and so to separate fields.
			// A sort or filter built on one does not involve the other.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.Rounding)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.RoundingAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoundingAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.RoundingAmount)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UnitPortionOfCostsBasedOnCurrentMonth field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitPortionOfCostsBasedOnCurrentMonth
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnCurrentMonth)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UnitPortionOfCostsBasedOnPastMonth field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitPortionOfCostsBasedOnPastMonth
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnPastMonth)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UnitPortionOfCostsOn field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitPortionOfCostsOn
		{
			// Each of the UnitPortionOfCosts getters passes its own index, so a query that needs
			// all three columns must name all three properties. Reading one does not bring in the
			// others.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsOn)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UpdatePersonId)); }
		}

		/// <summary>Creates a new MonthlyChargeFormulaEntity.UseSpecifiedChargeAmountForUnits field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UseSpecifiedChargeAmountForUnits
		{
			// The getter describes the column and does not look at any stored value. A null or
			// empty value in the column only matters once the field is used in a query or read
			// from a fetched entity.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(MonthlyChargeFormulaFieldIndex.UseSpecifiedChargeAmountForUnits)); }
		}

	}
}
