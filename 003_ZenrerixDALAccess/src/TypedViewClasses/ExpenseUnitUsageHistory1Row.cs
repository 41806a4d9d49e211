using System;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

using DataRow = System.Data.DataRow;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a strong typed row of the typed view 'ExpenseUnitUsageHistory1'.<br/><br/></summary>
	public class ExpenseUnitUsageHistory1Row : DataRow
	{
		/// <summary>
		/// Every typed accessor in this row reads its DataColumn through this parent reference. The
		/// cast in the constructor fixes the reference once, so a row always belongs to an
		/// ExpenseUnitUsageHistory1TypedView.
		/// </summary>
		private ExpenseUnitUsageHistory1TypedView _parent;

		#region Class Constructor
		
		/// <summary>Initializes a new instance of the ExpenseUnitUsageHistory1Row class.</summary>
		protected internal ExpenseUnitUsageHistory1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The DataRowBuilder has already attached the row to its table. If the table is not an
			// ExpenseUnitUsageHistory1TypedView, this cast throws InvalidCastException, so the row
			// cannot be built inside a plain DataTable.
			_parent = ((ExpenseUnitUsageHistory1TypedView)(this.Table));
		}
		#endregion
		
	
		/// <summary>Gets or sets the value of property Id.<br/>Table field: <b>__CalculatedView.Id</b></summary>
		public System.Int32 Id
		{
			// A database NULL comes back as the type default from TypeDefaultValue, not as DBNull.
			// A stored value and a NULL can then look the same, so call IsIdNull when the
			// difference matters. The cast to Int32 needs the column to hold exactly an Int32.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.IdColumn]; }
			// The setter takes a non-nullable Int32, so it can never write NULL. Use SetIdNull to
			// clear the field.
			set	{ this[this._parent.IdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsIdNull()
		{
			return IsNull(this._parent.IdColumn);
		}
	
		/// <summary>Sets the value of Id to NULL.</summary>
		public void SetIdNull()
		{
			// DBNull is the marker the DataRow indexer stores for a NULL. After this call,
			// IsIdNull returns true and the Id getter falls back to the type default.
			this[this._parent.IdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property UnitId_.<br/>Table field: <b>__CalculatedView.UnitId</b></summary>
		public System.String UnitId_
		{
			// This column is typed as String, unlike the Int32 UnitIdnew below. The cast here
			// fails if the column holds any other type.
			get { return IsUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.UnitId_Column]; }
			set	{ this[this._parent.UnitId_Column] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsUnitId_Null()
		{
			return IsNull(this._parent.UnitId_Column);
		}
	
		/// <summary>Sets the value of UnitId_ to NULL.</summary>
		public void SetUnitId_Null()
		{
			this[this._parent.UnitId_Column] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property GroupId_.<br/>Table field: <b>__CalculatedView.GroupId</b></summary>
		public System.Int32 GroupId_
		{
			// A NULL group reads the same as the type default. Check IsGroupId_Null before
			// treating the value as a real group key.
			get { return IsGroupId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.GroupId_Column]; }
			set	{ this[this._parent.GroupId_Column] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsGroupId_Null()
		{
			return IsNull(this._parent.GroupId_Column);
		}
	
		/// <summary>Sets the value of GroupId_ to NULL.</summary>
		public void SetGroupId_Null()
		{
			this[this._parent.GroupId_Column] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property CostKindId.<br/>Table field: <b>__CalculatedView.CostKindId</b></summary>
		public System.Int32 CostKindId
		{
			// A NULL reads as the type default, as with the other Int32 fields. Use
			// IsCostKindIdNull to tell the two apart.
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.CostKindIdColumn]; }
			set	{ this[this._parent.CostKindIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsCostKindIdNull()
		{
			return IsNull(this._parent.CostKindIdColumn);
		}
	
		/// <summary>Sets the value of CostKindId to NULL.</summary>
		public void SetCostKindIdNull()
		{
			this[this._parent.CostKindIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property CostId.<br/>Table field: <b>__CalculatedView.CostId</b></summary>
		public System.Int32 CostId
		{
			// A NULL reads as the type default. Call IsCostIdNull before using the value as a key.
			get { return IsCostIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.CostIdColumn]; }
			set	{ this[this._parent.CostIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsCostIdNull()
		{
			return IsNull(this._parent.CostIdColumn);
		}
	
		/// <summary>Sets the value of CostId to NULL.</summary>
		public void SetCostIdNull()
		{
			this[this._parent.CostIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property CounterNumber.<br/>Table field: <b>__CalculatedView.CounterNumber</b></summary>
		public System.Double CounterNumber
		{
			// Double field. A NULL reading reads back as the default Double value, so a NULL
			// reading is indistinguishable from a zero reading unless IsCounterNumberNull is
			// checked.
			get { return IsCounterNumberNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.CounterNumberColumn]; }
			set	{ this[this._parent.CounterNumberColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsCounterNumberNull()
		{
			return IsNull(this._parent.CounterNumberColumn);
		}
	
		/// <summary>Sets the value of CounterNumber to NULL.</summary>
		public void SetCounterNumberNull()
		{
			this[this._parent.CounterNumberColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property Usage.<br/>Table field: <b>__CalculatedView.Usage</b></summary>
		public System.Double Usage
		{
			// A NULL usage reads the same as a zero usage. Summing this property over rows treats
			// NULL rows as zero.
			get { return IsUsageNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.UsageColumn]; }
			set	{ this[this._parent.UsageColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsUsageNull()
		{
			return IsNull(this._parent.UsageColumn);
		}
	
		/// <summary>Sets the value of Usage to NULL.</summary>
		public void SetUsageNull()
		{
			this[this._parent.UsageColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property UnitIdnew.<br/>Table field: <b>__CalculatedView.UnitIdnew</b></summary>
		public System.Int32 UnitIdnew
		{
			// Int32 counterpart to the String UnitId_ above. The two are separate columns and are
			// never converted into each other here.
			get { return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.UnitIdnewColumn]; }
			set	{ this[this._parent.UnitIdnewColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsUnitIdnewNull()
		{
			return IsNull(this._parent.UnitIdnewColumn);
		}
	
		/// <summary>Sets the value of UnitIdnew to NULL.</summary>
		public void SetUnitIdnewNull()
		{
			this[this._parent.UnitIdnewColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property InsertDate.<br/>Table field: <b>__CalculatedView.InsertDate</b></summary>
		public System.String InsertDate
		{
			// The date is held as a String, not a DateTime. The getter returns the stored text
			// unchanged and does no parsing or format checking.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.InsertDateColumn]; }
			set	{ this[this._parent.InsertDateColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsInsertDateNull()
		{
			return IsNull(this._parent.InsertDateColumn);
		}
	
		/// <summary>Sets the value of InsertDate to NULL.</summary>
		public void SetInsertDateNull()
		{
			this[this._parent.InsertDateColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property InsertPersonId.<br/>Table field: <b>__CalculatedView.InsertPersonId</b></summary>
		public System.Int32 InsertPersonId
		{
			// A NULL reads as the type default. Check IsInsertPersonIdNull before treating the
			// value as a person key.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.InsertPersonIdColumn]; }
			set	{ this[this._parent.InsertPersonIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(this._parent.InsertPersonIdColumn);
		}
	
		/// <summary>Sets the value of InsertPersonId to NULL.</summary>
		public void SetInsertPersonIdNull()
		{
			this[this._parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property UpdateDate.<br/>Table field: <b>__CalculatedView.UpdateDate</b></summary>
		public System.String UpdateDate
		{
			// Stored as a String, like InsertDate. Any ordering or comparison on it works on the
			// text.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.UpdateDateColumn]; }
			set	{ this[this._parent.UpdateDateColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsUpdateDateNull()
		{
			return IsNull(this._parent.UpdateDateColumn);
		}
	
		/// <summary>Sets the value of UpdateDate to NULL.</summary>
		public void SetUpdateDateNull()
		{
			this[this._parent.UpdateDateColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property UpdatePersonId.<br/>Table field: <b>__CalculatedView.UpdatePersonId</b></summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL reads as the type default. Check IsUpdatePersonIdNull first.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.UpdatePersonIdColumn]; }
			set	{ this[this._parent.UpdatePersonIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(this._parent.UpdatePersonIdColumn);
		}
	
		/// <summary>Sets the value of UpdatePersonId to NULL.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[this._parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
