namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.Data;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Represents a strongly typed row of DataSet data.</summary>
	public class ExpenseTypeDivisionMethod1Row : DataRow
	{
		#region Class Member Declarations
		/// <summary>
		/// The row reads and writes every field through the column objects held by its owning typed
		/// view, so those columns must already be set on the table before any row is built from it.
		/// </summary>
		private TypedViewClasses.ExpenseTypeDivisionMethod1TypedView typedView;
		#endregion

		#region Default Constructor
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethod1Row"/> class.</summary>
		/// <param name="rowBuilder">An instance of DataRowBuilder.</param>
		protected internal ExpenseTypeDivisionMethod1Row(System.Data.DataRowBuilder rowBuilder) 
			: base(rowBuilder)				
		{
			// The cast holds because rows are only created through the typed view's row builder; a
			// row built for any other table would fail here with an invalid cast.
			this.typedView = (ExpenseTypeDivisionMethod1TypedView)this.Table;
		}

		#endregion
		
		#region Class Property Declarations
		/// <summary>Gets or sets the value of field CostKindId</summary>
		public System.Int32 CostKindId
		{
			// A database NULL reads back as the type default rather than throwing, so callers
			// cannot tell NULL from a stored default without calling IsCostKindIdNull first.
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CostKindIdColumn]; }
			set { this[this.typedView.CostKindIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCostKindIdNull()
		{
			// True only for a stored NULL; a stored default value reads the same through the
			// property but returns false here.
			return IsNull(this.typedView.CostKindIdColumn);
		}

		/// <summary>Sets the value of CostKindId to NULL</summary>
		public void SetCostKindIdNull()
		{
			// Writing DBNull is the only way to store NULL, since the property setter takes a
			// plain Int32 that cannot carry it.
			this[this.typedView.CostKindIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field GroupId</summary>
		public System.Int32 GroupId
		{
			// As with CostKindId, a NULL group reads as the Int32 default; use IsGroupIdNull where
			// NULL must be told apart.
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.GroupIdColumn]; }
			set { this[this.typedView.GroupIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsGroupIdNull()
		{
			return IsNull(this.typedView.GroupIdColumn);
		}

		/// <summary>Sets the value of GroupId to NULL</summary>
		public void SetGroupIdNull()
		{
			this[this.typedView.GroupIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByUnitCountForAllUnit</summary>
		public System.Byte ByUnitCountForAllUnit
		{
			// Each division-method flag is a Byte column; NULL reads as the Byte default, so an
			// unset flag looks the same as a flag explicitly stored with that value.
			get { return IsByUnitCountForAllUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByUnitCountForAllUnitColumn]; }
			set { this[this.typedView.ByUnitCountForAllUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByUnitCountForAllUnitNull()
		{
			return IsNull(this.typedView.ByUnitCountForAllUnitColumn);
		}

		/// <summary>Sets the value of ByUnitCountForAllUnit to NULL</summary>
		public void SetByUnitCountForAllUnitNull()
		{
			this[this.typedView.ByUnitCountForAllUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByMetrazhForAllUnit</summary>
		public System.Byte ByMetrazhForAllUnit
		{
			// Same NULL rule as the other Byte flags: check IsByMetrazhForAllUnitNull to tell an
			// unset value from a stored default.
			get { return IsByMetrazhForAllUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByMetrazhForAllUnitColumn]; }
			set { this[this.typedView.ByMetrazhForAllUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByMetrazhForAllUnitNull()
		{
			return IsNull(this.typedView.ByMetrazhForAllUnitColumn);
		}

		/// <summary>Sets the value of ByMetrazhForAllUnit to NULL</summary>
		public void SetByMetrazhForAllUnitNull()
		{
			this[this.typedView.ByMetrazhForAllUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonForAllUnit</summary>
		public System.Byte ByPersonForAllUnit
		{
			get { return IsByPersonForAllUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonForAllUnitColumn]; }
			set { this[this.typedView.ByPersonForAllUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonForAllUnitNull()
		{
			return IsNull(this.typedView.ByPersonForAllUnitColumn);
		}

		/// <summary>Sets the value of ByPersonForAllUnit to NULL</summary>
		public void SetByPersonForAllUnitNull()
		{
			this[this.typedView.ByPersonForAllUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByStageForAllUnit</summary>
		public System.Byte ByStageForAllUnit
		{
			get { return IsByStageForAllUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByStageForAllUnitColumn]; }
			set { this[this.typedView.ByStageForAllUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByStageForAllUnitNull()
		{
			return IsNull(this.typedView.ByStageForAllUnitColumn);
		}

		/// <summary>Sets the value of ByStageForAllUnit to NULL</summary>
		public void SetByStageForAllUnitNull()
		{
			this[this.typedView.ByStageForAllUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonStageForAllUnit</summary>
		public System.Byte ByPersonStageForAllUnit
		{
			get { return IsByPersonStageForAllUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonStageForAllUnitColumn]; }
			set { this[this.typedView.ByPersonStageForAllUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonStageForAllUnitNull()
		{
			return IsNull(this.typedView.ByPersonStageForAllUnitColumn);
		}

		/// <summary>Sets the value of ByPersonStageForAllUnit to NULL</summary>
		public void SetByPersonStageForAllUnitNull()
		{
			this[this.typedView.ByPersonStageForAllUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByUnitCountForNonemptyUnit</summary>
		public System.Byte ByUnitCountForNonemptyUnit
		{
			// Flags for non-empty units follow the same NULL-to-default rule as the all-unit flags
			// above.
			get { return IsByUnitCountForNonemptyUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByUnitCountForNonemptyUnitColumn]; }
			set { this[this.typedView.ByUnitCountForNonemptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByUnitCountForNonemptyUnitNull()
		{
			return IsNull(this.typedView.ByUnitCountForNonemptyUnitColumn);
		}

		/// <summary>Sets the value of ByUnitCountForNonemptyUnit to NULL</summary>
		public void SetByUnitCountForNonemptyUnitNull()
		{
			this[this.typedView.ByUnitCountForNonemptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByMetrazhForNonemptyUnit</summary>
		public System.Byte ByMetrazhForNonemptyUnit
		{
			get { return IsByMetrazhForNonemptyUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByMetrazhForNonemptyUnitColumn]; }
			set { this[this.typedView.ByMetrazhForNonemptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByMetrazhForNonemptyUnitNull()
		{
			return IsNull(this.typedView.ByMetrazhForNonemptyUnitColumn);
		}

		/// <summary>Sets the value of ByMetrazhForNonemptyUnit to NULL</summary>
		public void SetByMetrazhForNonemptyUnitNull()
		{
			this[this.typedView.ByMetrazhForNonemptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonForNonemptyUnit</summary>
		public System.Byte ByPersonForNonemptyUnit
		{
			get { return IsByPersonForNonemptyUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonForNonemptyUnitColumn]; }
			set { this[this.typedView.ByPersonForNonemptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonForNonemptyUnitNull()
		{
			return IsNull(this.typedView.ByPersonForNonemptyUnitColumn);
		}

		/// <summary>Sets the value of ByPersonForNonemptyUnit to NULL</summary>
		public void SetByPersonForNonemptyUnitNull()
		{
			this[this.typedView.ByPersonForNonemptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByStageForNonemptyUnit</summary>
		public System.Byte ByStageForNonemptyUnit
		{
			get { return IsByStageForNonemptyUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByStageForNonemptyUnitColumn]; }
			set { this[this.typedView.ByStageForNonemptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByStageForNonemptyUnitNull()
		{
			return IsNull(this.typedView.ByStageForNonemptyUnitColumn);
		}

		/// <summary>Sets the value of ByStageForNonemptyUnit to NULL</summary>
		public void SetByStageForNonemptyUnitNull()
		{
			this[this.typedView.ByStageForNonemptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonStageForNonemptyUnit</summary>
		public System.Byte ByPersonStageForNonemptyUnit
		{
			get { return IsByPersonStageForNonemptyUnitNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonStageForNonemptyUnitColumn]; }
			set { this[this.typedView.ByPersonStageForNonemptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonStageForNonemptyUnitNull()
		{
			return IsNull(this.typedView.ByPersonStageForNonemptyUnitColumn);
		}

		/// <summary>Sets the value of ByPersonStageForNonemptyUnit to NULL</summary>
		public void SetByPersonStageForNonemptyUnitNull()
		{
			this[this.typedView.ByPersonStageForNonemptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByUnitCountForSpecifiedUnits</summary>
		public System.Byte ByUnitCountForSpecifiedUnits
		{
			// Flags for specified units follow the same NULL-to-default rule; the unit list itself
			// sits in a separate typed view.
			get { return IsByUnitCountForSpecifiedUnitsNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByUnitCountForSpecifiedUnitsColumn]; }
			set { this[this.typedView.ByUnitCountForSpecifiedUnitsColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByUnitCountForSpecifiedUnitsNull()
		{
			return IsNull(this.typedView.ByUnitCountForSpecifiedUnitsColumn);
		}

		/// <summary>Sets the value of ByUnitCountForSpecifiedUnits to NULL</summary>
		public void SetByUnitCountForSpecifiedUnitsNull()
		{
			this[this.typedView.ByUnitCountForSpecifiedUnitsColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByMetrazhForSpecifiedUnits</summary>
		public System.Byte ByMetrazhForSpecifiedUnits
		{
			get { return IsByMetrazhForSpecifiedUnitsNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByMetrazhForSpecifiedUnitsColumn]; }
			set { this[this.typedView.ByMetrazhForSpecifiedUnitsColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByMetrazhForSpecifiedUnitsNull()
		{
			return IsNull(this.typedView.ByMetrazhForSpecifiedUnitsColumn);
		}

		/// <summary>Sets the value of ByMetrazhForSpecifiedUnits to NULL</summary>
		public void SetByMetrazhForSpecifiedUnitsNull()
		{
			this[this.typedView.ByMetrazhForSpecifiedUnitsColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonForSpecifiedUnits</summary>
		public System.Byte ByPersonForSpecifiedUnits
		{
			get { return IsByPersonForSpecifiedUnitsNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonForSpecifiedUnitsColumn]; }
			set { this[this.typedView.ByPersonForSpecifiedUnitsColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonForSpecifiedUnitsNull()
		{
			return IsNull(this.typedView.ByPersonForSpecifiedUnitsColumn);
		}

		/// <summary>Sets the value of ByPersonForSpecifiedUnits to NULL</summary>
		public void SetByPersonForSpecifiedUnitsNull()
		{
			this[this.typedView.ByPersonForSpecifiedUnitsColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByStageForSpecifiedUnits</summary>
		public System.Byte ByStageForSpecifiedUnits
		{
			get { return IsByStageForSpecifiedUnitsNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByStageForSpecifiedUnitsColumn]; }
			set { this[this.typedView.ByStageForSpecifiedUnitsColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByStageForSpecifiedUnitsNull()
		{
			return IsNull(this.typedView.ByStageForSpecifiedUnitsColumn);
		}

		/// <summary>Sets the value of ByStageForSpecifiedUnits to NULL</summary>
		public void SetByStageForSpecifiedUnitsNull()
		{
			this[this.typedView.ByStageForSpecifiedUnitsColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field ByPersonStageForSpecifiedUnits</summary>
		public System.Byte ByPersonStageForSpecifiedUnits
		{
			get { return IsByPersonStageForSpecifiedUnitsNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[this.typedView.ByPersonStageForSpecifiedUnitsColumn]; }
			set { this[this.typedView.ByPersonStageForSpecifiedUnitsColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsByPersonStageForSpecifiedUnitsNull()
		{
			return IsNull(this.typedView.ByPersonStageForSpecifiedUnitsColumn);
		}

		/// <summary>Sets the value of ByPersonStageForSpecifiedUnits to NULL</summary>
		public void SetByPersonStageForSpecifiedUnitsNull()
		{
			this[this.typedView.ByPersonStageForSpecifiedUnitsColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForEmptyUnit</summary>
		public System.Boolean CalcForEmptyUnit
		{
			// A NULL boolean reads as the Boolean default, so an unset option and an option stored
			// with that value look alike through this property.
			get { return IsCalcForEmptyUnitNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[this.typedView.CalcForEmptyUnitColumn]; }
			set { this[this.typedView.CalcForEmptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForEmptyUnitNull()
		{
			return IsNull(this.typedView.CalcForEmptyUnitColumn);
		}

		/// <summary>Sets the value of CalcForEmptyUnit to NULL</summary>
		public void SetCalcForEmptyUnitNull()
		{
			this[this.typedView.CalcForEmptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForNonEmptyUnit</summary>
		public System.Boolean CalcForNonEmptyUnit
		{
			get { return IsCalcForNonEmptyUnitNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[this.typedView.CalcForNonEmptyUnitColumn]; }
			set { this[this.typedView.CalcForNonEmptyUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForNonEmptyUnitNull()
		{
			return IsNull(this.typedView.CalcForNonEmptyUnitColumn);
		}

		/// <summary>Sets the value of CalcForNonEmptyUnit to NULL</summary>
		public void SetCalcForNonEmptyUnitNull()
		{
			this[this.typedView.CalcForNonEmptyUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForSomeUnit</summary>
		public System.Boolean CalcForSomeUnit
		{
			get { return IsCalcForSomeUnitNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[this.typedView.CalcForSomeUnitColumn]; }
			set { this[this.typedView.CalcForSomeUnitColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForSomeUnitNull()
		{
			return IsNull(this.typedView.CalcForSomeUnitColumn);
		}

		/// <summary>Sets the value of CalcForSomeUnit to NULL</summary>
		public void SetCalcForSomeUnitNull()
		{
			this[this.typedView.CalcForSomeUnitColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForEmptyUnitPercent</summary>
		public System.Int32 CalcForEmptyUnitPercent
		{
			// A NULL percent reads as the Int32 default; the setter accepts any Int32 and does no
			// range check, so values outside 0 to 100 are stored as given.
			get { return IsCalcForEmptyUnitPercentNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CalcForEmptyUnitPercentColumn]; }
			set { this[this.typedView.CalcForEmptyUnitPercentColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForEmptyUnitPercentNull()
		{
			return IsNull(this.typedView.CalcForEmptyUnitPercentColumn);
		}

		/// <summary>Sets the value of CalcForEmptyUnitPercent to NULL</summary>
		public void SetCalcForEmptyUnitPercentNull()
		{
			this[this.typedView.CalcForEmptyUnitPercentColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForNonEmptyUnitPercent</summary>
		public System.Int32 CalcForNonEmptyUnitPercent
		{
			get { return IsCalcForNonEmptyUnitPercentNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CalcForNonEmptyUnitPercentColumn]; }
			set { this[this.typedView.CalcForNonEmptyUnitPercentColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForNonEmptyUnitPercentNull()
		{
			return IsNull(this.typedView.CalcForNonEmptyUnitPercentColumn);
		}

		/// <summary>Sets the value of CalcForNonEmptyUnitPercent to NULL</summary>
		public void SetCalcForNonEmptyUnitPercentNull()
		{
			this[this.typedView.CalcForNonEmptyUnitPercentColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForSomeUnitPercent</summary>
		public System.Int32 CalcForSomeUnitPercent
		{
			get { return IsCalcForSomeUnitPercentNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CalcForSomeUnitPercentColumn]; }
			set { this[this.typedView.CalcForSomeUnitPercentColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForSomeUnitPercentNull()
		{
			return IsNull(this.typedView.CalcForSomeUnitPercentColumn);
		}

		/// <summary>Sets the value of CalcForSomeUnitPercent to NULL</summary>
		public void SetCalcForSomeUnitPercentNull()
		{
			this[this.typedView.CalcForSomeUnitPercentColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CalcForEmptyUnitWeight</summary>
		public System.Int32 CalcForEmptyUnitWeight
		{
			// A NULL weight reads as the Int32 default, and no range is enforced when the value is
			// set.
			get { return IsCalcForEmptyUnitWeightNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CalcForEmptyUnitWeightColumn]; }
			set { this[this.typedView.CalcForEmptyUnitWeightColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCalcForEmptyUnitWeightNull()
		{
			return IsNull(this.typedView.CalcForEmptyUnitWeightColumn);
		}

		/// <summary>Sets the value of CalcForEmptyUnitWeight to NULL</summary>
		public void SetCalcForEmptyUnitWeightNull()
		{
			this[this.typedView.CalcForEmptyUnitWeightColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field InsertDate</summary>
		public System.String InsertDate
		{
			// The date is held as a string, not a DateTime, so no parsing or format check happens
			// here; a NULL date reads as the String type default.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this.typedView.InsertDateColumn]; }
			set { this[this.typedView.InsertDateColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsInsertDateNull()
		{
			return IsNull(this.typedView.InsertDateColumn);
		}

		/// <summary>Sets the value of InsertDate to NULL</summary>
		public void SetInsertDateNull()
		{
			this[this.typedView.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field InsertPersonId</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL person id reads as the Int32 default, which may clash with a real id; check
			// IsInsertPersonIdNull where that matters.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.InsertPersonIdColumn]; }
			set { this[this.typedView.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(this.typedView.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			this[this.typedView.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field UpdateDate</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this.typedView.UpdateDateColumn]; }
			set { this[this.typedView.UpdateDateColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsUpdateDateNull()
		{
			return IsNull(this.typedView.UpdateDateColumn);
		}

		/// <summary>Sets the value of UpdateDate to NULL</summary>
		public void SetUpdateDateNull()
		{
			this[this.typedView.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field UpdatePersonId</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.UpdatePersonIdColumn]; }
			set { this[this.typedView.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(this.typedView.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			this[this.typedView.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field DivideSubscriptionSeparately</summary>
		public System.Boolean DivideSubscriptionSeparately
		{
			// A NULL value reads as the Boolean default; SetDivideSubscriptionSeparatelyNull is
			// the only way to store NULL again after a value has been set.
			get { return IsDivideSubscriptionSeparatelyNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[this.typedView.DivideSubscriptionSeparatelyColumn]; }
			set { this[this.typedView.DivideSubscriptionSeparatelyColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsDivideSubscriptionSeparatelyNull()
		{
			return IsNull(this.typedView.DivideSubscriptionSeparatelyColumn);
		}

		/// <summary>Sets the value of DivideSubscriptionSeparately to NULL</summary>
		public void SetDivideSubscriptionSeparatelyNull()
		{
			this[this.typedView.DivideSubscriptionSeparatelyColumn] = System.Convert.DBNull;
		}
		#endregion
	}
}
