using System;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the view 'RecMoneyDetail1'</summary>
	public class RecMoneyDetail1Row : DataRow
	{
		private RecMoneyDetail1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal RecMoneyDetail1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The owning table is cast once here, so a row built by a table of any other type
			// fails at construction rather than on first field access.
			_parent = ((RecMoneyDetail1TypedView)(this.Table));
		}
		
		#region Class Property Declarations
		/// <summary>Gets or sets the Id. </summary>
		public System.Int32 Id
		{
			// A null Id reads as the Int32 default value, so an empty field and a stored value of
			// that default look alike; call IsIdNull first when the difference matters.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the RecMoneyId. </summary>
		public System.Int32 RecMoneyId
		{
			// An empty RecMoneyId reads as the type default rather than throwing; check
			// IsRecMoneyIdNull to tell it apart from a real value.
			get { return IsRecMoneyIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RecMoneyIdColumn]; }
			set { this[_parent.RecMoneyIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsRecMoneyIdNull() { return IsNull(_parent.RecMoneyIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetRecMoneyIdNull() { this[_parent.RecMoneyIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the IncomeId_. </summary>
		public System.Int32 IncomeId_
		{
			// IncomeId_, MonthlyChargeId_ and OtherExpenseId_ each fall back to the Int32 default
			// when empty, so use their null checks to see which ones actually hold a value.
			get { return IsIncomeId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IncomeId_Column]; }
			set { this[_parent.IncomeId_Column] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsIncomeId_Null() { return IsNull(_parent.IncomeId_Column); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetIncomeId_Null() { this[_parent.IncomeId_Column] = System.Convert.DBNull; }

		/// <summary>Gets or sets the MonthlyChargeId_. </summary>
		public System.Int32 MonthlyChargeId_
		{
			get { return IsMonthlyChargeId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.MonthlyChargeId_Column]; }
			set { this[_parent.MonthlyChargeId_Column] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsMonthlyChargeId_Null() { return IsNull(_parent.MonthlyChargeId_Column); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetMonthlyChargeId_Null() { this[_parent.MonthlyChargeId_Column] = System.Convert.DBNull; }

		/// <summary>Gets or sets the OtherExpenseId_. </summary>
		public System.Int32 OtherExpenseId_
		{
			get { return IsOtherExpenseId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.OtherExpenseId_Column]; }
			set { this[_parent.OtherExpenseId_Column] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsOtherExpenseId_Null() { return IsNull(_parent.OtherExpenseId_Column); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetOtherExpenseId_Null() { this[_parent.OtherExpenseId_Column] = System.Convert.DBNull; }

		/// <summary>Gets or sets the PartialAmount. </summary>
		public System.Double PartialAmount
		{
			// An empty PartialAmount reads as the Double default, so summing amounts over rows
			// counts empty fields as that default without any warning.
			get { return IsPartialAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PartialAmountColumn]; }
			set { this[_parent.PartialAmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsPartialAmountNull() { return IsNull(_parent.PartialAmountColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetPartialAmountNull() { this[_parent.PartialAmountColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the PayDate. </summary>
		public System.String PayDate
		{
			// PayDate is stored as text rather than as a date, so any ordering or comparison on it
			// is a string comparison.
			get { return IsPayDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PayDateColumn]; }
			set { this[_parent.PayDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsPayDateNull() { return IsNull(_parent.PayDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetPayDateNull() { this[_parent.PayDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the IsCanceled. </summary>
		public System.Boolean IsCanceled
		{
			// An empty IsCanceled reads as the Boolean default, so a row with no cancel flag looks
			// the same as one marked not canceled.
			get { return IsIsCanceledNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsCanceledColumn]; }
			set { this[_parent.IsCanceledColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsIsCanceledNull() { return IsNull(_parent.IsCanceledColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetIsCanceledNull() { this[_parent.IsCanceledColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the BehalfOf. </summary>
		public System.Int32 BehalfOf
		{
			get { return IsBehalfOfNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.BehalfOfColumn]; }
			set { this[_parent.BehalfOfColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsBehalfOfNull() { return IsNull(_parent.BehalfOfColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetBehalfOfNull() { this[_parent.BehalfOfColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the DuesId. </summary>
		public System.Int32 DuesId
		{
			// An empty DuesId reads as the Int32 default; use IsDuesIdNull to tell a missing link
			// from a stored value.
			get { return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[_parent.DuesIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsDuesIdNull() { return IsNull(_parent.DuesIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetDuesIdNull() { this[_parent.DuesIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertDate. </summary>
		public System.String InsertDate
		{
			// InsertDate and UpdateDate are text columns; an empty one returns the String default
			// from TypeDefaultValue, not the stored null.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertPersonId. </summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdateDate. </summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdatePersonId. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
