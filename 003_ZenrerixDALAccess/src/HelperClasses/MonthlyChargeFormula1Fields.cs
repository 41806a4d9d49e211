using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity MonthlyChargeFormula1Entity</summary>
	public class MonthlyChargeFormula1Fields
	{
		/// <summary>Creates a new MonthlyChargeFormula1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Every property in this class builds a new EntityField2 on each read, so callers that
			// reuse one in several predicates should keep it in a local.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.Id);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			// GroupId is also a column of MonthlyChargeFormulaUnitAsset1Fields, so queries that
			// join the two tables can match their rows on it.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.GroupId);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.ConstantChargeOn field instance</summary>
		public static EntityField2 ConstantChargeOn
		{
			// The On and Amount columns come in pairs per charge method, and a query that picks
			// one method has to filter both fields of its pair.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.ConstantChargeOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.ConstantChargeAmount field instance</summary>
		public static EntityField2 ConstantChargeAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.ConstantChargeAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.MeterBasedOn field instance</summary>
		public static EntityField2 MeterBasedOn
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.MeterBasedOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.MeterBasedAmount field instance</summary>
		public static EntityField2 MeterBasedAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.MeterBasedAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.MeterBasedCalculateForMinOn field instance</summary>
		public static EntityField2 MeterBasedCalculateForMinOn
		{
			// The CalculateForMin fields sit next to MeterBasedAmount but are separate columns, so
			// a query can filter on them independently.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.MeterBasedCalculateForMinOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.MeterBasedCalculateForMinAmount field instance</summary>
		public static EntityField2 MeterBasedCalculateForMinAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.MeterBasedCalculateForMinAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedOn field instance</summary>
		public static EntityField2 FloorBasedOn
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedAmount field instance</summary>
		public static EntityField2 FloorBasedAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedAmountPerFloor field instance</summary>
		public static EntityField2 FloorBasedAmountPerFloor
		{
			// The four FloorBasedAmount variants are distinct columns; choosing the wrong property
			// here targets a different stored value with no error raised.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedAmountPerFloor);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedAmountMultiplyFloorCoefficient field instance</summary>
		public static EntityField2 FloorBasedAmountMultiplyFloorCoefficient
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyFloorCoefficient);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedAmountMultiplyNumberOfPeople field instance</summary>
		public static EntityField2 FloorBasedAmountMultiplyNumberOfPeople
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyNumberOfPeople);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.FloorBasedAmountMultiplyMeter field instance</summary>
		public static EntityField2 FloorBasedAmountMultiplyMeter
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyMeter);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.NumberOfPeopleBasedOn field instance</summary>
		public static EntityField2 NumberOfPeopleBasedOn
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.NumberOfPeopleBasedAmount field instance</summary>
		public static EntityField2 NumberOfPeopleBasedAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.NumberOfPeopleBasedCalculateForMinOn field instance</summary>
		public static EntityField2 NumberOfPeopleBasedCalculateForMinOn
		{
			// NumberOfPeopleBasedCalculateForMinNumber is a distinct column from the On flag
			// before it, and a filter on one does not constrain the other.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedCalculateForMinOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.NumberOfPeopleBasedCalculateForMinNumber field instance</summary>
		public static EntityField2 NumberOfPeopleBasedCalculateForMinNumber
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedCalculateForMinNumber);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UnitPortionOfCostsOn field instance</summary>
		public static EntityField2 UnitPortionOfCostsOn
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UnitPortionOfCostsBasedOnCurrentMonth field instance</summary>
		public static EntityField2 UnitPortionOfCostsBasedOnCurrentMonth
		{
			// The CurrentMonth and PastMonth columns are read separately, and nothing here keeps
			// them mutually exclusive.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsBasedOnCurrentMonth);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UnitPortionOfCostsBasedOnPastMonth field instance</summary>
		public static EntityField2 UnitPortionOfCostsBasedOnPastMonth
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsBasedOnPastMonth);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.EmptyUnitsChargeOn field instance</summary>
		public static EntityField2 EmptyUnitsChargeOn
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.EmptyUnitsChargeOn);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.EmptyUnitsChargeConstantAmount field instance</summary>
		public static EntityField2 EmptyUnitsChargeConstantAmount
		{
			// The empty-unit charge keeps a constant amount and a per-meter amount in separate
			// columns, so code reading it must choose between them.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.EmptyUnitsChargeConstantAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.EmptyUnitsChargePerMeterAmount field instance</summary>
		public static EntityField2 EmptyUnitsChargePerMeterAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.EmptyUnitsChargePerMeterAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UseSpecifiedChargeAmountForUnits field instance</summary>
		public static EntityField2 UseSpecifiedChargeAmountForUnits
		{
			// UseSpecifiedChargeAmountForUnits is one column read like the others; this class
			// attaches no rule between it and the formula columns.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UseSpecifiedChargeAmountForUnits);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.AddingUnitCodeToMonthlyChargeAmount field instance</summary>
		public static EntityField2 AddingUnitCodeToMonthlyChargeAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.AddingUnitCodeToMonthlyChargeAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.Rounding field instance</summary>
		public static EntityField2 Rounding
		{
			// Rounding and RoundingAmount are separate columns, so selecting one does not bring
			// the other into a projection.
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.Rounding);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.RoundingAmount field instance</summary>
		public static EntityField2 RoundingAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.RoundingAmount);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new MonthlyChargeFormula1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(MonthlyChargeFormula1FieldIndex.UpdatePersonId);}
		}
	}
}
