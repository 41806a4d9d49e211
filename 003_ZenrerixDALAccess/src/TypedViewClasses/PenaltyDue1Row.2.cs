using System;
using System.Data;
namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Represents a strongly typed row of the typed view 'PenaltyDue1'.<br/><br/></summary>
	public class PenaltyDue1Row : DataRow {
		private PenaltyDue1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal PenaltyDue1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Rows are only built through NewRowFromBuilder of the owning table, so this cast
			// assumes that table is a PenaltyDue1TypedView; any other table type throws
			// InvalidCastException here. Every accessor below reads its DataColumn from this
			// reference.
			_parent = ((PenaltyDue1TypedView)(this.Table));
		}
		
		/// <summary>Retrieves or sets the data stored in column 'DuesId'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'DuesId'</exception>
		public int DuesId
		{
			get {
				// A NULL column yields whatever TypeDefaultValue returns for int instead of
				// throwing, so a NULL DuesId and a stored default look the same; use IsDuesIdNull
				// to tell them apart.
				return IsDuesIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)base[this._parent.DuesIdColumn];
			}
			set {
				// The value is stored boxed in the column; to clear it, use SetDuesIdNull rather
				// than assigning a default.
				this[this._parent.DuesIdColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.DuesId' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsDuesIdNull() {
			// This is the only reliable NULL test, because the getter hides NULL behind a default
			// value.
			return IsNull(this._parent.DuesIdColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.DuesId' to NULL</summary>
		public void SetDuesIdNull() {
			// DBNull is how DataRow marks a database NULL, and the getter then falls back to its
			// default.
			this[this._parent.DuesIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'PenaltyId'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'PenaltyId'</exception>
		public int PenaltyId
		{
			get {
				// A NULL column yields the TypeDefaultValue result for int, so check
				// IsPenaltyIdNull before treating the value as a real id.
				return IsPenaltyIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)base[this._parent.PenaltyIdColumn];
			}
			set {
				this[this._parent.PenaltyIdColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.PenaltyId' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsPenaltyIdNull() {
			// This is the only way to tell a NULL PenaltyId from a stored default.
			return IsNull(this._parent.PenaltyIdColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.PenaltyId' to NULL</summary>
		public void SetPenaltyIdNull() {
			this[this._parent.PenaltyIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'DuesNotPaidAmount'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'DuesNotPaidAmount'</exception>
		public double DuesNotPaidAmount
		{
			get {
				// A NULL amount reads as the TypeDefaultValue result for double, so the sums over
				// these rows cannot tell NULL from a stored value without IsDuesNotPaidAmountNull.
				return IsDuesNotPaidAmountNull() ? (double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(double)) : (double)base[this._parent.DuesNotPaidAmountColumn];
			}
			set {
				this[this._parent.DuesNotPaidAmountColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.DuesNotPaidAmount' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsDuesNotPaidAmountNull() {
			// This is the only reliable NULL test for the unpaid amount.
			return IsNull(this._parent.DuesNotPaidAmountColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.DuesNotPaidAmount' to NULL</summary>
		public void SetDuesNotPaidAmountNull() {
			this[this._parent.DuesNotPaidAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'DuesDate'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'DuesDate'</exception>
		public string DuesDate
		{
			get {
				// The date is kept as a string with no parsing or format check here. A NULL reads
				// as the TypeDefaultValue result for string.
				return IsDuesDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (string)base[this._parent.DuesDateColumn];
			}
			set {
				// Any string is accepted; nothing in this row enforces a date format.
				this[this._parent.DuesDateColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.DuesDate' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsDuesDateNull() {
			return IsNull(this._parent.DuesDateColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.DuesDate' to NULL</summary>
		public void SetDuesDateNull() {
			this[this._parent.DuesDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'PartialPenaltyAmount'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'PartialPenaltyAmount'</exception>
		public double PartialPenaltyAmount
		{
			get {
				// A NULL partial penalty reads as the TypeDefaultValue result for double rather
				// than throwing.
				return IsPartialPenaltyAmountNull() ? (double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(double)) : (double)base[this._parent.PartialPenaltyAmountColumn];
			}
			set {
				this[this._parent.PartialPenaltyAmountColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.PartialPenaltyAmount' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsPartialPenaltyAmountNull() {
			return IsNull(this._parent.PartialPenaltyAmountColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.PartialPenaltyAmount' to NULL</summary>
		public void SetPartialPenaltyAmountNull() {
			this[this._parent.PartialPenaltyAmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'InsertDate'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'InsertDate'</exception>
		public string InsertDate
		{
			get {
				// The insert date is a string column, and a NULL reads as the TypeDefaultValue
				// result for string.
				return IsInsertDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (string)base[this._parent.InsertDateColumn];
			}
			set {
				this[this._parent.InsertDateColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.InsertDate' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsInsertDateNull() {
			return IsNull(this._parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.InsertDate' to NULL</summary>
		public void SetInsertDateNull() {
			this[this._parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'InsertPersonId'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'InsertPersonId'</exception>
		public int InsertPersonId
		{
			get {
				// A NULL reads as the TypeDefaultValue result for int, so check
				// IsInsertPersonIdNull before using it as a person id.
				return IsInsertPersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)base[this._parent.InsertPersonIdColumn];
			}
			set {
				this[this._parent.InsertPersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.InsertPersonId' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsInsertPersonIdNull() {
			return IsNull(this._parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.InsertPersonId' to NULL</summary>
		public void SetInsertPersonIdNull() {
			this[this._parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'UpdateDate'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'UpdateDate'</exception>
		public string UpdateDate
		{
			get {
				// The update date is a string column, and a NULL reads as the TypeDefaultValue
				// result for string.
				return IsUpdateDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (string)base[this._parent.UpdateDateColumn];
			}
			set {
				this[this._parent.UpdateDateColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.UpdateDate' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsUpdateDateNull() {
			return IsNull(this._parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.UpdateDate' to NULL</summary>
		public void SetUpdateDateNull() {
			this[this._parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Retrieves or sets the data stored in column 'UpdatePersonId'.</summary>
		/// <remarks>The setter of this property is not CLS Compliant.</remarks>
		/// <exception cref="System.InvalidCastException">in case the property setter tries to store data which isn't type compatible with column 'UpdatePersonId'</exception>
		public int UpdatePersonId
		{
			get {
				// A NULL reads as the TypeDefaultValue result for int, so check
				// IsUpdatePersonIdNull before using it as a person id.
				return IsUpdatePersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (int)base[this._parent.UpdatePersonIdColumn];
			}
			set {
				this[this._parent.UpdatePersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true when the value stored in column 'PenaltyDueView.UpdatePersonId' is NULL</summary>
		/// <returns>true if the value is NULL, false otherwise</returns>
		public bool IsUpdatePersonIdNull() {
			return IsNull(this._parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of column 'PenaltyDueView.UpdatePersonId' to NULL</summary>
		public void SetUpdatePersonIdNull() {
			this[this._parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
