namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	
	using System.Data;
	
	// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
	// __LLBLGENPRO_USER_CODE_REGION_END
	/// <summary>Row of the typed view MonthlyChargeFormula1. </summary>
	public class MonthlyChargeFormula1Row : System.Data.DataRow
	{
		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal MonthlyChargeFormula1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast throws InvalidCastException when the row is built for any table other than
			// MonthlyChargeFormula1TypedView, so this row type only works inside that typed view.
			// Every accessor below reads its column through _parent.
			_parent = (Zenrerix.DALAccess.TypedViewClasses.MonthlyChargeFormula1TypedView)base.Table;
		}

			/// <summary>Represents the setting/returning of field Id in the typed view.</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default, 0, so callers that must tell "no id" from a
			// real 0 have to call IsIdNull first.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)base[_parent.IdColumn]; }
			// The setter takes a non-nullable Int32, so it cannot store NULL. Use SetIdNull to
			// clear the column.
			set { base[_parent.IdColumn] = value; }
		}

			/// <summary>Returns if the field Id is NULL or not.</summary>
		public bool IsIdNull()
		{
			// DataRow.IsNull also treats a DBNull value as null, so this reports true for columns
			// set through the SetXxxNull methods.
			return IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the field Id to NULL</summary>
		public void SetIdNull()
		{
			// DBNull is the only value that makes IsIdNull return true again. The getter will then
			// read 0.
			base[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field GroupId in the typed view.</summary>
		public System.Int32 GroupId
		{
			// A NULL GroupId reads as 0, the same as a group stored with id 0. Check IsGroupIdNull
			// when the difference matters.
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)base[_parent.GroupIdColumn]; }
			set { base[_parent.GroupIdColumn] = value; }
		}

			/// <summary>Returns if the field GroupId is NULL or not.</summary>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}

		/// <summary>Sets the field GroupId to NULL</summary>
		public void SetGroupIdNull()
		{
			base[_parent.GroupIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field ConstantChargeOn in the typed view.</summary>
		public System.Boolean ConstantChargeOn
		{
			// A NULL flag reads as false, so "not configured" and "switched off" look the same
			// through this property. This holds for every Boolean field in the row.
			get { return IsConstantChargeOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.ConstantChargeOnColumn]; }
			set { base[_parent.ConstantChargeOnColumn] = value; }
		}

			/// <summary>Returns if the field ConstantChargeOn is NULL or not.</summary>
		public bool IsConstantChargeOnNull()
		{
			return IsNull(_parent.ConstantChargeOnColumn);
		}

		/// <summary>Sets the field ConstantChargeOn to NULL</summary>
		public void SetConstantChargeOnNull()
		{
			base[_parent.ConstantChargeOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field ConstantChargeAmount in the typed view.</summary>
		public System.Double ConstantChargeAmount
		{
			// A NULL amount reads as 0.0, so a missing value adds nothing to a sum instead of
			// raising an error. Use IsConstantChargeAmountNull to tell it apart from an explicit
			// zero. This holds for every Double field in the row.
			get { return IsConstantChargeAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.ConstantChargeAmountColumn]; }
			set { base[_parent.ConstantChargeAmountColumn] = value; }
		}

			/// <summary>Returns if the field ConstantChargeAmount is NULL or not.</summary>
		public bool IsConstantChargeAmountNull()
		{
			return IsNull(_parent.ConstantChargeAmountColumn);
		}

		/// <summary>Sets the field ConstantChargeAmount to NULL</summary>
		public void SetConstantChargeAmountNull()
		{
			base[_parent.ConstantChargeAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field MeterBasedOn in the typed view.</summary>
		public System.Boolean MeterBasedOn
		{
			// A NULL flag reads as false. Call IsMeterBasedOnNull to tell it from an explicit off.
			get { return IsMeterBasedOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.MeterBasedOnColumn]; }
			set { base[_parent.MeterBasedOnColumn] = value; }
		}

			/// <summary>Returns if the field MeterBasedOn is NULL or not.</summary>
		public bool IsMeterBasedOnNull()
		{
			return IsNull(_parent.MeterBasedOnColumn);
		}

		/// <summary>Sets the field MeterBasedOn to NULL</summary>
		public void SetMeterBasedOnNull()
		{
			base[_parent.MeterBasedOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field MeterBasedAmount in the typed view.</summary>
		public System.Double MeterBasedAmount
		{
			// A NULL amount reads as 0.0.
			get { return IsMeterBasedAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.MeterBasedAmountColumn]; }
			set { base[_parent.MeterBasedAmountColumn] = value; }
		}

			/// <summary>Returns if the field MeterBasedAmount is NULL or not.</summary>
		public bool IsMeterBasedAmountNull()
		{
			return IsNull(_parent.MeterBasedAmountColumn);
		}

		/// <summary>Sets the field MeterBasedAmount to NULL</summary>
		public void SetMeterBasedAmountNull()
		{
			base[_parent.MeterBasedAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field MeterBasedCalculateForMinOn in the typed view.</summary>
		public System.Boolean MeterBasedCalculateForMinOn
		{
			// A NULL flag reads as false, so a minimum is treated as off unless the column holds
			// true.
			get { return IsMeterBasedCalculateForMinOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.MeterBasedCalculateForMinOnColumn]; }
			set { base[_parent.MeterBasedCalculateForMinOnColumn] = value; }
		}

			/// <summary>Returns if the field MeterBasedCalculateForMinOn is NULL or not.</summary>
		public bool IsMeterBasedCalculateForMinOnNull()
		{
			return IsNull(_parent.MeterBasedCalculateForMinOnColumn);
		}

		/// <summary>Sets the field MeterBasedCalculateForMinOn to NULL</summary>
		public void SetMeterBasedCalculateForMinOnNull()
		{
			base[_parent.MeterBasedCalculateForMinOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field MeterBasedCalculateForMinAmount in the typed view.</summary>
		public System.Double MeterBasedCalculateForMinAmount
		{
			// A NULL amount reads as 0.0, which is indistinguishable from a minimum set to zero.
			get { return IsMeterBasedCalculateForMinAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.MeterBasedCalculateForMinAmountColumn]; }
			set { base[_parent.MeterBasedCalculateForMinAmountColumn] = value; }
		}

			/// <summary>Returns if the field MeterBasedCalculateForMinAmount is NULL or not.</summary>
		public bool IsMeterBasedCalculateForMinAmountNull()
		{
			return IsNull(_parent.MeterBasedCalculateForMinAmountColumn);
		}

		/// <summary>Sets the field MeterBasedCalculateForMinAmount to NULL</summary>
		public void SetMeterBasedCalculateForMinAmountNull()
		{
			base[_parent.MeterBasedCalculateForMinAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedOn in the typed view.</summary>
		public System.Boolean FloorBasedOn
		{
			// A NULL flag reads as false.
			get { return IsFloorBasedOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.FloorBasedOnColumn]; }
			set { base[_parent.FloorBasedOnColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedOn is NULL or not.</summary>
		public bool IsFloorBasedOnNull()
		{
			return IsNull(_parent.FloorBasedOnColumn);
		}

		/// <summary>Sets the field FloorBasedOn to NULL</summary>
		public void SetFloorBasedOnNull()
		{
			base[_parent.FloorBasedOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedAmount in the typed view.</summary>
		public System.Double FloorBasedAmount
		{
			// A NULL amount reads as 0.0.
			get { return IsFloorBasedAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.FloorBasedAmountColumn]; }
			set { base[_parent.FloorBasedAmountColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedAmount is NULL or not.</summary>
		public bool IsFloorBasedAmountNull()
		{
			return IsNull(_parent.FloorBasedAmountColumn);
		}

		/// <summary>Sets the field FloorBasedAmount to NULL</summary>
		public void SetFloorBasedAmountNull()
		{
			base[_parent.FloorBasedAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedAmountPerFloor in the typed view.</summary>
		public System.Boolean FloorBasedAmountPerFloor
		{
			// A NULL flag reads as false. This is one of several Boolean switches stored side by
			// side for the floor-based amount, and nothing in this row stops more than one from
			// being true at once.
			get { return IsFloorBasedAmountPerFloorNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.FloorBasedAmountPerFloorColumn]; }
			set { base[_parent.FloorBasedAmountPerFloorColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedAmountPerFloor is NULL or not.</summary>
		public bool IsFloorBasedAmountPerFloorNull()
		{
			return IsNull(_parent.FloorBasedAmountPerFloorColumn);
		}

		/// <summary>Sets the field FloorBasedAmountPerFloor to NULL</summary>
		public void SetFloorBasedAmountPerFloorNull()
		{
			base[_parent.FloorBasedAmountPerFloorColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedAmountMultiplyFloorCoefficient in the typed view.</summary>
		public System.Boolean FloorBasedAmountMultiplyFloorCoefficient
		{
			// A NULL flag reads as false. No check here ties this flag to the other
			// FloorBasedAmount switches.
			get { return IsFloorBasedAmountMultiplyFloorCoefficientNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.FloorBasedAmountMultiplyFloorCoefficientColumn]; }
			set { base[_parent.FloorBasedAmountMultiplyFloorCoefficientColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedAmountMultiplyFloorCoefficient is NULL or not.</summary>
		public bool IsFloorBasedAmountMultiplyFloorCoefficientNull()
		{
			return IsNull(_parent.FloorBasedAmountMultiplyFloorCoefficientColumn);
		}

		/// <summary>Sets the field FloorBasedAmountMultiplyFloorCoefficient to NULL</summary>
		public void SetFloorBasedAmountMultiplyFloorCoefficientNull()
		{
			base[_parent.FloorBasedAmountMultiplyFloorCoefficientColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedAmountMultiplyNumberOfPeople in the typed view.</summary>
		public System.Boolean FloorBasedAmountMultiplyNumberOfPeople
		{
			// A NULL flag reads as false.
			get { return IsFloorBasedAmountMultiplyNumberOfPeopleNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.FloorBasedAmountMultiplyNumberOfPeopleColumn]; }
			set { base[_parent.FloorBasedAmountMultiplyNumberOfPeopleColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedAmountMultiplyNumberOfPeople is NULL or not.</summary>
		public bool IsFloorBasedAmountMultiplyNumberOfPeopleNull()
		{
			return IsNull(_parent.FloorBasedAmountMultiplyNumberOfPeopleColumn);
		}

		/// <summary>Sets the field FloorBasedAmountMultiplyNumberOfPeople to NULL</summary>
		public void SetFloorBasedAmountMultiplyNumberOfPeopleNull()
		{
			base[_parent.FloorBasedAmountMultiplyNumberOfPeopleColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field FloorBasedAmountMultiplyMeter in the typed view.</summary>
		public System.Boolean FloorBasedAmountMultiplyMeter
		{
			// A NULL flag reads as false.
			get { return IsFloorBasedAmountMultiplyMeterNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.FloorBasedAmountMultiplyMeterColumn]; }
			set { base[_parent.FloorBasedAmountMultiplyMeterColumn] = value; }
		}

			/// <summary>Returns if the field FloorBasedAmountMultiplyMeter is NULL or not.</summary>
		public bool IsFloorBasedAmountMultiplyMeterNull()
		{
			return IsNull(_parent.FloorBasedAmountMultiplyMeterColumn);
		}

		/// <summary>Sets the field FloorBasedAmountMultiplyMeter to NULL</summary>
		public void SetFloorBasedAmountMultiplyMeterNull()
		{
			base[_parent.FloorBasedAmountMultiplyMeterColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field NumberOfPeopleBasedOn in the typed view.</summary>
		public System.Boolean NumberOfPeopleBasedOn
		{
			// A NULL flag reads as false.
			get { return IsNumberOfPeopleBasedOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.NumberOfPeopleBasedOnColumn]; }
			set { base[_parent.NumberOfPeopleBasedOnColumn] = value; }
		}

			/// <summary>Returns if the field NumberOfPeopleBasedOn is NULL or not.</summary>
		public bool IsNumberOfPeopleBasedOnNull()
		{
			return IsNull(_parent.NumberOfPeopleBasedOnColumn);
		}

		/// <summary>Sets the field NumberOfPeopleBasedOn to NULL</summary>
		public void SetNumberOfPeopleBasedOnNull()
		{
			base[_parent.NumberOfPeopleBasedOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field NumberOfPeopleBasedAmount in the typed view.</summary>
		public System.Double NumberOfPeopleBasedAmount
		{
			// A NULL amount reads as 0.0.
			get { return IsNumberOfPeopleBasedAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.NumberOfPeopleBasedAmountColumn]; }
			set { base[_parent.NumberOfPeopleBasedAmountColumn] = value; }
		}

			/// <summary>Returns if the field NumberOfPeopleBasedAmount is NULL or not.</summary>
		public bool IsNumberOfPeopleBasedAmountNull()
		{
			return IsNull(_parent.NumberOfPeopleBasedAmountColumn);
		}

		/// <summary>Sets the field NumberOfPeopleBasedAmount to NULL</summary>
		public void SetNumberOfPeopleBasedAmountNull()
		{
			base[_parent.NumberOfPeopleBasedAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field NumberOfPeopleBasedCalculateForMinOn in the typed view.</summary>
		public System.Boolean NumberOfPeopleBasedCalculateForMinOn
		{
			// A NULL flag reads as false.
			get { return IsNumberOfPeopleBasedCalculateForMinOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.NumberOfPeopleBasedCalculateForMinOnColumn]; }
			set { base[_parent.NumberOfPeopleBasedCalculateForMinOnColumn] = value; }
		}

			/// <summary>Returns if the field NumberOfPeopleBasedCalculateForMinOn is NULL or not.</summary>
		public bool IsNumberOfPeopleBasedCalculateForMinOnNull()
		{
			return IsNull(_parent.NumberOfPeopleBasedCalculateForMinOnColumn);
		}

		/// <summary>Sets the field NumberOfPeopleBasedCalculateForMinOn to NULL</summary>
		public void SetNumberOfPeopleBasedCalculateForMinOnNull()
		{
			base[_parent.NumberOfPeopleBasedCalculateForMinOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field NumberOfPeopleBasedCalculateForMinNumber in the typed view.</summary>
		public System.Int32 NumberOfPeopleBasedCalculateForMinNumber
		{
			// A NULL minimum count reads as the Int32 default, 0.
			get { return IsNumberOfPeopleBasedCalculateForMinNumberNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)base[_parent.NumberOfPeopleBasedCalculateForMinNumberColumn]; }
			set { base[_parent.NumberOfPeopleBasedCalculateForMinNumberColumn] = value; }
		}

			/// <summary>Returns if the field NumberOfPeopleBasedCalculateForMinNumber is NULL or not.</summary>
		public bool IsNumberOfPeopleBasedCalculateForMinNumberNull()
		{
			return IsNull(_parent.NumberOfPeopleBasedCalculateForMinNumberColumn);
		}

		/// <summary>Sets the field NumberOfPeopleBasedCalculateForMinNumber to NULL</summary>
		public void SetNumberOfPeopleBasedCalculateForMinNumberNull()
		{
			base[_parent.NumberOfPeopleBasedCalculateForMinNumberColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UnitPortionOfCostsOn in the typed view.</summary>
		public System.Boolean UnitPortionOfCostsOn
		{
			// A NULL flag reads as false.
			get { return IsUnitPortionOfCostsOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.UnitPortionOfCostsOnColumn]; }
			set { base[_parent.UnitPortionOfCostsOnColumn] = value; }
		}

			/// <summary>Returns if the field UnitPortionOfCostsOn is NULL or not.</summary>
		public bool IsUnitPortionOfCostsOnNull()
		{
			return IsNull(_parent.UnitPortionOfCostsOnColumn);
		}

		/// <summary>Sets the field UnitPortionOfCostsOn to NULL</summary>
		public void SetUnitPortionOfCostsOnNull()
		{
			base[_parent.UnitPortionOfCostsOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UnitPortionOfCostsBasedOnCurrentMonth in the typed view.</summary>
		public System.Boolean UnitPortionOfCostsBasedOnCurrentMonth
		{
			// A NULL flag reads as false. This column and UnitPortionOfCostsBasedOnPastMonth are
			// stored separately, and the row does not keep them mutually exclusive.
			get { return IsUnitPortionOfCostsBasedOnCurrentMonthNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.UnitPortionOfCostsBasedOnCurrentMonthColumn]; }
			set { base[_parent.UnitPortionOfCostsBasedOnCurrentMonthColumn] = value; }
		}

			/// <summary>Returns if the field UnitPortionOfCostsBasedOnCurrentMonth is NULL or not.</summary>
		public bool IsUnitPortionOfCostsBasedOnCurrentMonthNull()
		{
			return IsNull(_parent.UnitPortionOfCostsBasedOnCurrentMonthColumn);
		}

		/// <summary>Sets the field UnitPortionOfCostsBasedOnCurrentMonth to NULL</summary>
		public void SetUnitPortionOfCostsBasedOnCurrentMonthNull()
		{
			base[_parent.UnitPortionOfCostsBasedOnCurrentMonthColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UnitPortionOfCostsBasedOnPastMonth in the typed view.</summary>
		public System.Boolean UnitPortionOfCostsBasedOnPastMonth
		{
			// A NULL flag reads as false. No check here ties this flag to
			// UnitPortionOfCostsBasedOnCurrentMonth.
			get { return IsUnitPortionOfCostsBasedOnPastMonthNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.UnitPortionOfCostsBasedOnPastMonthColumn]; }
			set { base[_parent.UnitPortionOfCostsBasedOnPastMonthColumn] = value; }
		}

			/// <summary>Returns if the field UnitPortionOfCostsBasedOnPastMonth is NULL or not.</summary>
		public bool IsUnitPortionOfCostsBasedOnPastMonthNull()
		{
			return IsNull(_parent.UnitPortionOfCostsBasedOnPastMonthColumn);
		}

		/// <summary>Sets the field UnitPortionOfCostsBasedOnPastMonth to NULL</summary>
		public void SetUnitPortionOfCostsBasedOnPastMonthNull()
		{
			base[_parent.UnitPortionOfCostsBasedOnPastMonthColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field EmptyUnitsChargeOn in the typed view.</summary>
		public System.Boolean EmptyUnitsChargeOn
		{
			// A NULL flag reads as false.
			get { return IsEmptyUnitsChargeOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.EmptyUnitsChargeOnColumn]; }
			set { base[_parent.EmptyUnitsChargeOnColumn] = value; }
		}

			/// <summary>Returns if the field EmptyUnitsChargeOn is NULL or not.</summary>
		public bool IsEmptyUnitsChargeOnNull()
		{
			return IsNull(_parent.EmptyUnitsChargeOnColumn);
		}

		/// <summary>Sets the field EmptyUnitsChargeOn to NULL</summary>
		public void SetEmptyUnitsChargeOnNull()
		{
			base[_parent.EmptyUnitsChargeOnColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field EmptyUnitsChargeConstantAmount in the typed view.</summary>
		public System.Double EmptyUnitsChargeConstantAmount
		{
			// A NULL amount reads as 0.0.
			get { return IsEmptyUnitsChargeConstantAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.EmptyUnitsChargeConstantAmountColumn]; }
			set { base[_parent.EmptyUnitsChargeConstantAmountColumn] = value; }
		}

			/// <summary>Returns if the field EmptyUnitsChargeConstantAmount is NULL or not.</summary>
		public bool IsEmptyUnitsChargeConstantAmountNull()
		{
			return IsNull(_parent.EmptyUnitsChargeConstantAmountColumn);
		}

		/// <summary>Sets the field EmptyUnitsChargeConstantAmount to NULL</summary>
		public void SetEmptyUnitsChargeConstantAmountNull()
		{
			base[_parent.EmptyUnitsChargeConstantAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field EmptyUnitsChargePerMeterAmount in the typed view.</summary>
		public System.Double EmptyUnitsChargePerMeterAmount
		{
			// A NULL amount reads as 0.0.
			get { return IsEmptyUnitsChargePerMeterAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.EmptyUnitsChargePerMeterAmountColumn]; }
			set { base[_parent.EmptyUnitsChargePerMeterAmountColumn] = value; }
		}

			/// <summary>Returns if the field EmptyUnitsChargePerMeterAmount is NULL or not.</summary>
		public bool IsEmptyUnitsChargePerMeterAmountNull()
		{
			return IsNull(_parent.EmptyUnitsChargePerMeterAmountColumn);
		}

		/// <summary>Sets the field EmptyUnitsChargePerMeterAmount to NULL</summary>
		public void SetEmptyUnitsChargePerMeterAmountNull()
		{
			base[_parent.EmptyUnitsChargePerMeterAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UseSpecifiedChargeAmountForUnits in the typed view.</summary>
		public System.Boolean UseSpecifiedChargeAmountForUnits
		{
			// A NULL flag reads as false.
			get { return IsUseSpecifiedChargeAmountForUnitsNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.UseSpecifiedChargeAmountForUnitsColumn]; }
			set { base[_parent.UseSpecifiedChargeAmountForUnitsColumn] = value; }
		}

			/// <summary>Returns if the field UseSpecifiedChargeAmountForUnits is NULL or not.</summary>
		public bool IsUseSpecifiedChargeAmountForUnitsNull()
		{
			return IsNull(_parent.UseSpecifiedChargeAmountForUnitsColumn);
		}

		/// <summary>Sets the field UseSpecifiedChargeAmountForUnits to NULL</summary>
		public void SetUseSpecifiedChargeAmountForUnitsNull()
		{
			base[_parent.UseSpecifiedChargeAmountForUnitsColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field AddingUnitCodeToMonthlyChargeAmount in the typed view.</summary>
		public System.Boolean AddingUnitCodeToMonthlyChargeAmount
		{
			// A NULL flag reads as false.
			get { return IsAddingUnitCodeToMonthlyChargeAmountNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.AddingUnitCodeToMonthlyChargeAmountColumn]; }
			set { base[_parent.AddingUnitCodeToMonthlyChargeAmountColumn] = value; }
		}

			/// <summary>Returns if the field AddingUnitCodeToMonthlyChargeAmount is NULL or not.</summary>
		public bool IsAddingUnitCodeToMonthlyChargeAmountNull()
		{
			return IsNull(_parent.AddingUnitCodeToMonthlyChargeAmountColumn);
		}

		/// <summary>Sets the field AddingUnitCodeToMonthlyChargeAmount to NULL</summary>
		public void SetAddingUnitCodeToMonthlyChargeAmountNull()
		{
			base[_parent.AddingUnitCodeToMonthlyChargeAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field Rounding in the typed view.</summary>
		public System.Boolean Rounding
		{
			// A NULL flag reads as false.
			get { return IsRoundingNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)base[_parent.RoundingColumn]; }
			set { base[_parent.RoundingColumn] = value; }
		}

			/// <summary>Returns if the field Rounding is NULL or not.</summary>
		public bool IsRoundingNull()
		{
			return IsNull(_parent.RoundingColumn);
		}

		/// <summary>Sets the field Rounding to NULL</summary>
		public void SetRoundingNull()
		{
			base[_parent.RoundingColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field RoundingAmount in the typed view.</summary>
		public System.Double RoundingAmount
		{
			// A NULL amount reads as 0.0, which is indistinguishable from a stored zero. Use
			// IsRoundingAmountNull when the difference matters.
			get { return IsRoundingAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)base[_parent.RoundingAmountColumn]; }
			set { base[_parent.RoundingAmountColumn] = value; }
		}

			/// <summary>Returns if the field RoundingAmount is NULL or not.</summary>
		public bool IsRoundingAmountNull()
		{
			return IsNull(_parent.RoundingAmountColumn);
		}

		/// <summary>Sets the field RoundingAmount to NULL</summary>
		public void SetRoundingAmountNull()
		{
			base[_parent.RoundingAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field InsertDate in the typed view.</summary>
		public System.String InsertDate
		{
			// The date is held as a String, not a DateTime, so this row applies no date parsing or
			// validation. A NULL value reads as the String default from TypeDefaultValue.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)base[_parent.InsertDateColumn]; }
			set { base[_parent.InsertDateColumn] = value; }
		}

			/// <summary>Returns if the field InsertDate is NULL or not.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the field InsertDate to NULL</summary>
		public void SetInsertDateNull()
		{
			base[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field InsertPersonId in the typed view.</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL person id reads as 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)base[_parent.InsertPersonIdColumn]; }
			set { base[_parent.InsertPersonIdColumn] = value; }
		}

			/// <summary>Returns if the field InsertPersonId is NULL or not.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the field InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			base[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UpdateDate in the typed view.</summary>
		public System.String UpdateDate
		{
			// The date is held as a String, not a DateTime. A NULL value reads as the String
			// default from TypeDefaultValue.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)base[_parent.UpdateDateColumn]; }
			set { base[_parent.UpdateDateColumn] = value; }
		}

			/// <summary>Returns if the field UpdateDate is NULL or not.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the field UpdateDate to NULL</summary>
		public void SetUpdateDateNull()
		{
			base[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the setting/returning of field UpdatePersonId in the typed view.</summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL person id reads as 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)base[_parent.UpdatePersonIdColumn]; }
			set { base[_parent.UpdatePersonIdColumn] = value; }
		}

			/// <summary>Returns if the field UpdatePersonId is NULL or not.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the field UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			base[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Typed parent WinForms element. Will do a cast, will throw when the parent is not of the correct type</summary>
		private Zenrerix.DALAccess.TypedViewClasses.MonthlyChargeFormula1TypedView _parent;
	}
}
