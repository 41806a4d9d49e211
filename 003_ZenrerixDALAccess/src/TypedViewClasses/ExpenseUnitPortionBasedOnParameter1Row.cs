using System;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.TypedViewClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the typed datatable ExpenseUnitPortionBasedOnParameter1</summary>
	public class ExpenseUnitPortionBasedOnParameter1Row : DataRow
	{
		private ExpenseUnitPortionBasedOnParameter1TypedView		_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ExpenseUnitPortionBasedOnParameter1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The parent is captured once, at construction. The row relies on its table being this
			// typed view, and the cast throws otherwise.
			_parent = ((ExpenseUnitPortionBasedOnParameter1TypedView)(this.Table));
		}

		#region General Properties
		#region Id
		/// <summary>Gets / sets the value of the TypedView field Id.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.Id</summary>
				public int Id
		{
			// A DBNull value reads as the type's default, so 0 for int. A stored 0 and a missing
			// value look the same, and IsIdNull is the only way to tell them apart.
			get { return IsIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.IdColumn];}
			// The setter never writes DBNull. Use SetIdNull to clear the value.
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if the value for field Id is DBNull.Value, false otherwise.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		/// <summary>Assigns DBNull.Value to field Id.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		#endregion
		#region CostId
		/// <summary>Gets / sets the value of the TypedView field CostId.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.CostId</summary>
				public int CostId
		{
			get { return IsCostIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.CostIdColumn];}
			set { this[_parent.CostIdColumn] = value; }
		}
		/// <summary>Returns true if the value for field CostId is DBNull.Value, false otherwise.</summary>
		public bool IsCostIdNull()
		{
			return IsNull(_parent.CostIdColumn);
		}
		/// <summary>Assigns DBNull.Value to field CostId.</summary>
		public void SetCostIdNull()
		{
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}
		#endregion
		#region Amount
		/// <summary>Gets / sets the value of the TypedView field Amount.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.Amount</summary>
				public double Amount
		{
			// A null Amount reads as 0.0. Sums over rows count missing amounts as zero unless
			// IsAmountNull is checked.
			get { return IsAmountNull() ? (double)TypeDefaultValue.GetDefaultValue(typeof(double)) : (double)this[_parent.AmountColumn];}
			set { this[_parent.AmountColumn] = value; }
		}
		/// <summary>Returns true if the value for field Amount is DBNull.Value, false otherwise.</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}
		/// <summary>Assigns DBNull.Value to field Amount.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		#endregion
		#region UnitIdnew
		/// <summary>Gets / sets the value of the TypedView field UnitIdnew.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.UnitIdnew</summary>
				public int UnitIdnew
		{
			get { return IsUnitIdnewNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.UnitIdnewColumn];}
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		/// <summary>Returns true if the value for field UnitIdnew is DBNull.Value, false otherwise.</summary>
		public bool IsUnitIdnewNull()
		{
			return IsNull(_parent.UnitIdnewColumn);
		}
		/// <summary>Assigns DBNull.Value to field UnitIdnew.</summary>
		public void SetUnitIdnewNull()
		{
			this[_parent.UnitIdnewColumn] = System.Convert.DBNull;
		}
		#endregion
		#region UnitPersonCount
		/// <summary>Gets / sets the value of the TypedView field UnitPersonCount.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.UnitPersonCount</summary>
				public byte UnitPersonCount
		{
			// A null UnitPersonCount reads as 0. Since the column is a byte, a value over 255
			// cannot be stored through this setter.
			get { return IsUnitPersonCountNull() ? (byte)TypeDefaultValue.GetDefaultValue(typeof(byte)) : (byte)this[_parent.UnitPersonCountColumn];}
			set { this[_parent.UnitPersonCountColumn] = value; }
		}
		/// <summary>Returns true if the value for field UnitPersonCount is DBNull.Value, false otherwise.</summary>
		public bool IsUnitPersonCountNull()
		{
			return IsNull(_parent.UnitPersonCountColumn);
		}
		/// <summary>Assigns DBNull.Value to field UnitPersonCount.</summary>
		public void SetUnitPersonCountNull()
		{
			this[_parent.UnitPersonCountColumn] = System.Convert.DBNull;
		}
		#endregion
		#region DaysNumber
		/// <summary>Gets / sets the value of the TypedView field DaysNumber.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.DaysNumber</summary>
				public short DaysNumber
		{
			// A null DaysNumber reads as 0. Callers that divide by days need to check
			// IsDaysNumberNull or test for zero first.
			get { return IsDaysNumberNull() ? (short)TypeDefaultValue.GetDefaultValue(typeof(short)) : (short)this[_parent.DaysNumberColumn];}
			set { this[_parent.DaysNumberColumn] = value; }
		}
		/// <summary>Returns true if the value for field DaysNumber is DBNull.Value, false otherwise.</summary>
		public bool IsDaysNumberNull()
		{
			return IsNull(_parent.DaysNumberColumn);
		}
		/// <summary>Assigns DBNull.Value to field DaysNumber.</summary>
		public void SetDaysNumberNull()
		{
			this[_parent.DaysNumberColumn] = System.Convert.DBNull;
		}
		#endregion
		#region DuesId
		/// <summary>Gets / sets the value of the TypedView field DuesId.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.DuesId</summary>
				public int DuesId
		{
			get { return IsDuesIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.DuesIdColumn];}
			set { this[_parent.DuesIdColumn] = value; }
		}
		/// <summary>Returns true if the value for field DuesId is DBNull.Value, false otherwise.</summary>
		public bool IsDuesIdNull()
		{
			return IsNull(_parent.DuesIdColumn);
		}
		/// <summary>Assigns DBNull.Value to field DuesId.</summary>
		public void SetDuesIdNull()
		{
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}
		#endregion
		#region PersonId
		/// <summary>Gets / sets the value of the TypedView field PersonId.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.PersonId</summary>
				public int PersonId
		{
			get { return IsPersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.PersonIdColumn];}
			set { this[_parent.PersonIdColumn] = value; }
		}
		/// <summary>Returns true if the value for field PersonId is DBNull.Value, false otherwise.</summary>
		public bool IsPersonIdNull()
		{
			return IsNull(_parent.PersonIdColumn);
		}
		/// <summary>Assigns DBNull.Value to field PersonId.</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		#endregion
		#region InsertDate
		/// <summary>Gets / sets the value of the TypedView field InsertDate.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.InsertDate</summary>
				public string InsertDate
		{
			// Unlike the numeric fields, a null InsertDate reads as the default for string, not as
			// an empty string.
			get { return IsInsertDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(string)) : (string)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>Returns true if the value for field InsertDate is DBNull.Value, false otherwise.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		/// <summary>Assigns DBNull.Value to field InsertDate.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		#endregion
		#region InsertPersonId
		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.InsertPersonId</summary>
				public int InsertPersonId
		{
			// A null InsertPersonId reads as 0, which is the same as an id of 0.
			get { return IsInsertPersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>Returns true if the value for field InsertPersonId is DBNull.Value, false otherwise.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		/// <summary>Assigns DBNull.Value to field InsertPersonId.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		#endregion
		#region UpdateDate
		/// <summary>Gets / sets the value of the TypedView field UpdateDate.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.UpdateDate</summary>
				public string UpdateDate
		{
			// A null UpdateDate reads as the string default. Rows that were never updated can
			// therefore return no text rather than a date.
			get { return IsUpdateDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(string)) : (string)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>Returns true if the value for field UpdateDate is DBNull.Value, false otherwise.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		/// <summary>Assigns DBNull.Value to field UpdateDate.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		#endregion
		#region UpdatePersonId
		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.<br/><br/> 
		/// Mapped on view field: ExpenseUnitPortionBasedOnParameter1.UpdatePersonId</summary>
				public int UpdatePersonId
		{
			// A null UpdatePersonId reads as 0, so IsUpdatePersonIdNull is needed to tell a
			// never-updated row apart.
			get { return IsUpdatePersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>Returns true if the value for field UpdatePersonId is DBNull.Value, false otherwise.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		/// <summary>Assigns DBNull.Value to field UpdatePersonId.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		#endregion
		#endregion
	}
}
