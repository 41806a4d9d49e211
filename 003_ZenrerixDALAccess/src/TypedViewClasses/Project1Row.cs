/*
 * Wraps one row of Project1TypedView as strongly typed properties over a DataRow.
 * Project1TypedView.NewRowFromBuilder creates these rows, and the constructor keeps that table so
 * each accessor reads the column objects the table created in InitClass or rebound in InitMembers
 * after Clone. For every column there is a getter that returns a type default when the value is
 * DBNull, a setter, and IsXNull and SetXNull methods that test for or store DBNull; the getters'
 * casts match the Int32, String and Double column types the table declares.
 */
namespace Zenrerix.DALAccess.TypedViewClasses {
	// TypedView Row for 'Project1'
	public class Project1Row: System.Data.DataRow {
		/// <summary>
		/// Holds the table that built this row; IdColumn and the other column properties are
		/// internal on that table, so reads go through those column objects rather than through
		/// column names.
		/// </summary>
		private Project1TypedView _parent;
		
		/// <summary>
		/// Protected internal so rows come from the table's NewRowFromBuilder; the cast below fails
		/// with InvalidCastException for any other table type.
		/// </summary>
		protected internal Project1Row(System.Data.DataRowBuilder rowBuilder) : 
				base(rowBuilder) {
			_parent = ((Project1TypedView)(this.Table));
		}
		public int Id {
			get {
				// Id is an Int32 column; DBNull is tested first because unboxing it to int would
				// throw, and callers who must tell a real value from the default should call
				// IsIdNull.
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
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		public string ProjectName {
			get {
				// ProjectName is a String column; when it holds DBNull, the getter returns
				// GetDefaultValue(typeof(string)) instead of the DBNull object.
				return IsProjectNameNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.ProjectNameColumn]));
			}
			set {
				this[_parent.ProjectNameColumn] = value;
			}
		}
		public bool IsProjectNameNull() {
			return this.IsNull(_parent.ProjectNameColumn);
		}
		public void SetProjectNameNull() {
			this[_parent.ProjectNameColumn] = System.Convert.DBNull;
		}
		public string ConfirmedDate {
			get {
				// ConfirmedDate, StartDate, EndDate, InsertDate and UpdateDate are String columns
				// in the table, so dates pass through as text, unchanged.
				return IsConfirmedDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.ConfirmedDateColumn]));
			}
			set {
				this[_parent.ConfirmedDateColumn] = value;
			}
		}
		public bool IsConfirmedDateNull() {
			return this.IsNull(_parent.ConfirmedDateColumn);
		}
		public void SetConfirmedDateNull() {
			this[_parent.ConfirmedDateColumn] = System.Convert.DBNull;
		}
		public double Budget {
			get {
				// Worked case: a row loaded with Budget as DBNull gives IsBudgetNull true and
				// returns the double default; setting Budget = 1200.0 stores a boxed double, after
				// which IsBudgetNull is false and the getter returns 1200.0.
				return IsBudgetNull() ? 
					((double)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(double)))) : 
					((double)(this[_parent.BudgetColumn]));
			}
			set {
				this[_parent.BudgetColumn] = value;
			}
		}
		public bool IsBudgetNull() {
			return this.IsNull(_parent.BudgetColumn);
		}
		public void SetBudgetNull() {
			// This is the only way to put Budget back to DBNull, because the double setter cannot
			// take null.
			this[_parent.BudgetColumn] = System.Convert.DBNull;
		}
		public string StartDate {
			get {
				return IsStartDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.StartDateColumn]));
			}
			set {
				this[_parent.StartDateColumn] = value;
			}
		}
		public bool IsStartDateNull() {
			return this.IsNull(_parent.StartDateColumn);
		}
		public void SetStartDateNull() {
			this[_parent.StartDateColumn] = System.Convert.DBNull;
		}
		public string EndDate {
			get {
				return IsEndDateNull() ? 
					((string)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)))) : 
					((string)(this[_parent.EndDateColumn]));
			}
			set {
				this[_parent.EndDateColumn] = value;
			}
		}
		public bool IsEndDateNull() {
			return this.IsNull(_parent.EndDateColumn);
		}
		public void SetEndDateNull() {
			this[_parent.EndDateColumn] = System.Convert.DBNull;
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
			// Stores DBNull in the last of the eleven columns the table creates; afterwards
			// UpdatePersonId returns the int default again and IsUpdatePersonIdNull is true.
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
