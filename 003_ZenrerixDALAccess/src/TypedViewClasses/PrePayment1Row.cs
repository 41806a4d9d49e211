/*
 * Exposes one row of the PrePayment1 typed view as strongly typed properties over an ADO.NET
 * DataRow. The constructor caches the owning table, and each property getter, IsXNull check and
 * SetXNull call finds its DataColumn through that cached table. Each column follows the same
 * pattern: a getter that swaps DBNull for a per-type default from TypeDefaultValue, a setter that
 * writes straight into the row, and a pair of methods that test for or store DBNull.
 */
namespace Zenrerix.DALAccess.TypedViewClasses {
	// TypedView Row for 'PrePayment1'
	public class PrePayment1Row: System.Data.DataRow {
		/// <summary>
		/// Owning table, cast once in the constructor so that the column lookups in every accessor
		/// reuse it; nothing in this class reassigns it afterwards.
		/// </summary>
		private PrePayment1TypedView _parent;
		
		/// <summary>
		/// Rows are built through the table's row builder, not created directly; the cast below
		/// throws InvalidCastException if the builder's table is not a PrePayment1TypedView.
		/// </summary>
		protected internal PrePayment1Row(System.Data.DataRowBuilder rowBuilder) : 
				base(rowBuilder) {
			_parent = ((PrePayment1TypedView)(this.Table));
		}
		public int Id {
			// DBNull is checked first because unboxing DBNull.Value to int would throw; a null
			// column yields the type default instead, so a stored default and a missing value look
			// the same unless IsIdNull is called.
			get {
				return IsIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.IdColumn]));
			}
			set {
				this[_parent.IdColumn] = value;
			}
		}
		public bool IsIdNull() {
			return this.IsNull(_parent.IdColumn);
		}
		public void SetIdNull() {
			// Convert.DBNull is DBNull.Value; writing it is the only way shown here to clear the
			// column, since the property setters for the int and double columns take non-nullable
			// values.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		public double Amount {
			get {
				// Worked case: with the column set to DBNull, IsAmountNull is true and the getter
				// returns GetDefaultValue(typeof(double)) cast to double; after Amount = 250.5,
				// the check is false and 250.5 is unboxed from the row.
				return IsAmountNull() ? 
					((double)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(double)))) : 
					((double)(this[_parent.AmountColumn]));
			}
			set {
				this[_parent.AmountColumn] = value;
			}
		}
		public bool IsAmountNull() {
			return this.IsNull(_parent.AmountColumn);
		}
		public void SetAmountNull() {
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		public string PaymentDate {
			get {
				// Dates in this row are exposed as strings, so the value comes back as stored in
				// the column, with no parsing or formatting.
				return IsPaymentDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.PaymentDateColumn]));
			}
			set {
				this[_parent.PaymentDateColumn] = value;
			}
		}
		public bool IsPaymentDateNull() {
			return this.IsNull(_parent.PaymentDateColumn);
		}
		public void SetPaymentDateNull() {
			this[_parent.PaymentDateColumn] = System.Convert.DBNull;
		}
		public int CostId {
			get {
				return IsCostIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.CostIdColumn]));
			}
			set {
				this[_parent.CostIdColumn] = value;
			}
		}
		public bool IsCostIdNull() {
			return this.IsNull(_parent.CostIdColumn);
		}
		public void SetCostIdNull() {
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}
		public int DuesId {
			get {
				return IsDuesIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.DuesIdColumn]));
			}
			set {
				this[_parent.DuesIdColumn] = value;
			}
		}
		public bool IsDuesIdNull() {
			return this.IsNull(_parent.DuesIdColumn);
		}
		public void SetDuesIdNull() {
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}
		public int PersonId {
			get {
				return IsPersonIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.PersonIdColumn]));
			}
			set {
				this[_parent.PersonIdColumn] = value;
			}
		}
		public bool IsPersonIdNull() {
			return this.IsNull(_parent.PersonIdColumn);
		}
		public void SetPersonIdNull() {
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		public string Description {
			get {
				return IsDescriptionNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.DescriptionColumn]));
			}
			set {
				this[_parent.DescriptionColumn] = value;
			}
		}
		public bool IsDescriptionNull() {
			return this.IsNull(_parent.DescriptionColumn);
		}
		public void SetDescriptionNull() {
			this[_parent.DescriptionColumn] = System.Convert.DBNull;
		}
		public string InsertDate {
			get {
				return IsInsertDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.InsertDateColumn]));
			}
			set {
				this[_parent.InsertDateColumn] = value;
			}
		}
		public bool IsInsertDateNull() {
			return this.IsNull(_parent.InsertDateColumn);
		}
		public void SetInsertDateNull() {
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		public int InsertPersonId {
			get {
				return IsInsertPersonIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.InsertPersonIdColumn]));
			}
			set {
				this[_parent.InsertPersonIdColumn] = value;
			}
		}
		public bool IsInsertPersonIdNull() {
			return this.IsNull(_parent.InsertPersonIdColumn);
		}
		public void SetInsertPersonIdNull() {
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		public string UpdateDate {
			get {
				return IsUpdateDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.UpdateDateColumn]));
			}
			set {
				this[_parent.UpdateDateColumn] = value;
			}
		}
		public bool IsUpdateDateNull() {
			return this.IsNull(_parent.UpdateDateColumn);
		}
		public void SetUpdateDateNull() {
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		public int UpdatePersonId {
			get {
				// Same pattern as the other int columns; this row fills in no audit values itself,
				// so they appear only when written through the setter or loaded into the table.
				return IsUpdatePersonIdNull() ? 
					((int)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)))) : 
					((int)(this[_parent.UpdatePersonIdColumn]));
			}
			set {
				this[_parent.UpdatePersonIdColumn] = value;
			}
		}
		public bool IsUpdatePersonIdNull() {
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}
		public void SetUpdatePersonIdNull() {
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
