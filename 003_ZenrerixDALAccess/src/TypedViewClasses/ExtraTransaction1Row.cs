using System;
using System.ComponentModel;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

using DataRow = System.Data.DataRow;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a strong typed row of the typed view 'ExtraTransaction1'.<br/><br/></summary>
	public class ExtraTransaction1Row : DataRow
	{
		/// <summary>
		/// Every accessor reads its column through this reference. It is fixed once in the
		/// constructor.
		/// </summary>
		private ExtraTransaction1TypedView _parent;

		#region Class Constructor
		
		/// <summary>Initializes a new instance of the ExtraTransaction1Row class.</summary>
		protected internal ExtraTransaction1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// If the builder's table is not an ExtraTransaction1TypedView, this cast throws
			// InvalidCastException. Rows only come into being through that view's
			// NewRowFromBuilder.
			_parent = ((ExtraTransaction1TypedView)(this.Table));
		}
		#endregion
		
	
		/// <summary>Gets or sets the value of property Id.<br/>Table field: <b>ExtraTransaction.Id</b></summary>
		public System.Int32 Id
		{
			// A NULL reads as the type default from TypeDefaultValue. Use IsIdNull to tell it
			// apart from a stored value.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.IdColumn]; }
			// A non-nullable Int32 cannot express NULL. Use SetIdNull to clear the field.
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
			// Stores DBNull, the DataRow marker for a NULL. Afterwards IsIdNull returns true.
			this[this._parent.IdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property TransDate.<br/>Table field: <b>ExtraTransaction.TransDate</b></summary>
		public System.String TransDate
		{
			// Held as a String, so this returns the stored text without parsing it as a date. A
			// NULL falls back to the type default.
			get { return IsTransDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.TransDateColumn]; }
			set	{ this[this._parent.TransDateColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsTransDateNull()
		{
			return IsNull(this._parent.TransDateColumn);
		}
	
		/// <summary>Sets the value of TransDate to NULL.</summary>
		public void SetTransDateNull()
		{
			this[this._parent.TransDateColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property DepositAmount.<br/>Table field: <b>ExtraTransaction.DepositAmount</b></summary>
		public System.Double DepositAmount
		{
			// A NULL deposit reads the same as a zero deposit. Check IsDepositAmountNull if the
			// difference matters, for example when a row carries only a withdrawal.
			get { return IsDepositAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.DepositAmountColumn]; }
			set	{ this[this._parent.DepositAmountColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsDepositAmountNull()
		{
			return IsNull(this._parent.DepositAmountColumn);
		}
	
		/// <summary>Sets the value of DepositAmount to NULL.</summary>
		public void SetDepositAmountNull()
		{
			this[this._parent.DepositAmountColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property WithdrawAmount.<br/>Table field: <b>ExtraTransaction.WithdrawAmount</b></summary>
		public System.Double WithdrawAmount
		{
			// Independent of DepositAmount. Nothing here stops both amounts being set, or both
			// being NULL, on one row.
			get { return IsWithdrawAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.WithdrawAmountColumn]; }
			set	{ this[this._parent.WithdrawAmountColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsWithdrawAmountNull()
		{
			return IsNull(this._parent.WithdrawAmountColumn);
		}
	
		/// <summary>Sets the value of WithdrawAmount to NULL.</summary>
		public void SetWithdrawAmountNull()
		{
			this[this._parent.WithdrawAmountColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property AccountId.<br/>Table field: <b>ExtraTransaction.AccountId</b></summary>
		public System.Int32 AccountId
		{
			// A NULL account reads as the type default. Check IsAccountIdNull before using the
			// value as a key.
			get { return IsAccountIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.AccountIdColumn]; }
			set	{ this[this._parent.AccountIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsAccountIdNull()
		{
			return IsNull(this._parent.AccountIdColumn);
		}
	
		/// <summary>Sets the value of AccountId to NULL.</summary>
		public void SetAccountIdNull()
		{
			this[this._parent.AccountIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property Description.<br/>Table field: <b>ExtraTransaction.Description</b></summary>
		public System.String Description
		{
			// The cast requires the column to hold a String. A NULL falls back to the type default
			// for String.
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.DescriptionColumn]; }
			set	{ this[this._parent.DescriptionColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsDescriptionNull()
		{
			return IsNull(this._parent.DescriptionColumn);
		}
	
		/// <summary>Sets the value of Description to NULL.</summary>
		public void SetDescriptionNull()
		{
			this[this._parent.DescriptionColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property RecMoneyId.<br/>Table field: <b>ExtraTransaction.RecMoneyId</b></summary>
		public System.Int32 RecMoneyId
		{
			// A NULL reads as the type default. Check IsRecMoneyIdNull before using the value as a
			// key.
			get { return IsRecMoneyIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.RecMoneyIdColumn]; }
			set	{ this[this._parent.RecMoneyIdColumn] = value;}
		}

		/// <summary>Checks if the value stored is NULL or not.</summary>
		/// <returns>True if the value is NULL, false otherwise</returns>
		public bool IsRecMoneyIdNull()
		{
			return IsNull(this._parent.RecMoneyIdColumn);
		}
	
		/// <summary>Sets the value of RecMoneyId to NULL.</summary>
		public void SetRecMoneyIdNull()
		{
			this[this._parent.RecMoneyIdColumn] = System.Convert.DBNull;
		}

	
		/// <summary>Gets or sets the value of property CostId.<br/>Table field: <b>ExtraTransaction.CostId</b></summary>
		public System.Int32 CostId
		{
			// A NULL reads as the type default, the same as on the other Int32 fields.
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

	
		/// <summary>Gets or sets the value of property InsertDate.<br/>Table field: <b>__CalculatedView.InsertDate</b></summary>
		public System.String InsertDate
		{
			// Stored as a String. The getter does no date parsing.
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
			// A NULL reads as the type default. Check IsInsertPersonIdNull first.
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
			// Stored as a String, like InsertDate, so comparisons on it work on the text.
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
