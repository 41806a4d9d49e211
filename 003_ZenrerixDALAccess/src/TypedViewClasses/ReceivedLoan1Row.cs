namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed Datarow for the typed datatable ReceivedLoan1</summary>
	public class ReceivedLoan1Row : System.Data.DataRow
	{
		private ReceivedLoan1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ReceivedLoan1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The row reaches its columns through the owning table, so it caches that table here.
			// The cast throws InvalidCastException if the row builder belongs to any table other
			// than a ReceivedLoan1TypedView, and every accessor below depends on this field.
			_parent = ((ReceivedLoan1TypedView)(this.Table));
		}
		/// <summary>Represents the Property which maps to databasefield: Id</summary>
		public System.Int32 Id
		{
			// A NULL Id does not throw. It returns whatever TypeDefaultValue gives for Int32, so a
			// NULL and a stored value equal to that default look the same. Call IsIdNull first
			// whenever the two cases must be told apart.
			get { return IsIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// Assigning a value clears any earlier NULL. The only way to store NULL again is
			// SetIdNull, because an Int32 cannot hold null.
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field Id is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsIdNull()
		{
			return IsNull(_parent.IdColumn); 
		}
		/// <summary>Sets the value for the field Id to null.</summary>
		public void SetIdNull()
		{
			// Convert.DBNull is DBNull.Value, which is the marker that IsNull tests for. Writing a
			// default such as 0 instead would make IsIdNull return false.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: Amount</summary>
		public System.Double Amount
		{
			// A NULL amount reads back as the Double default from TypeDefaultValue rather than
			// throwing. Sums built from this getter therefore count NULL rows silently, so check
			// IsAmountNull where a missing amount must not add in.
			get { return IsAmountNull() ? (System.Double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field Amount is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsAmountNull()
		{
			return IsNull(_parent.AmountColumn); 
		}
		/// <summary>Sets the value for the field Amount to null.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: ReturnedAmount</summary>
		public System.Double ReturnedAmount
		{
			// This follows the same NULL rule as Amount. Because both are Double, a remaining
			// balance worked out from them can carry floating-point rounding. For example, 0.3 -
			// 0.1 gives 0.19999999999999998, not 0.2.
			get { return IsReturnedAmountNull() ? (System.Double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.ReturnedAmountColumn]; }
			set { this[_parent.ReturnedAmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field ReturnedAmount is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsReturnedAmountNull()
		{
			return IsNull(_parent.ReturnedAmountColumn); 
		}
		/// <summary>Sets the value for the field ReturnedAmount to null.</summary>
		public void SetReturnedAmountNull()
		{
			this[_parent.ReturnedAmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: LoanDate</summary>
		public System.String LoanDate
		{
			// The loan date is held as a String, not a DateTime. Nothing here parses or checks its
			// format, so comparisons and sorting on it are textual. A NULL reads back as the
			// String default from TypeDefaultValue.
			get { return IsLoanDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.LoanDateColumn]; }
			set { this[_parent.LoanDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field LoanDate is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsLoanDateNull()
		{
			return IsNull(_parent.LoanDateColumn); 
		}
		/// <summary>Sets the value for the field LoanDate to null.</summary>
		public void SetLoanDateNull()
		{
			this[_parent.LoanDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: CostId</summary>
		public System.Int32 CostId
		{
			// CostId, PersonId and DuesId all share the Int32 NULL rule: a NULL reads as the type
			// default. Check the matching Is...Null method before treating the value as a real
			// key.
			get { return IsCostIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[_parent.CostIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field CostId is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsCostIdNull()
		{
			return IsNull(_parent.CostIdColumn); 
		}
		/// <summary>Sets the value for the field CostId to null.</summary>
		public void SetCostIdNull()
		{
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: PersonId</summary>
		public System.Int32 PersonId
		{
			get { return IsPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[_parent.PersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field PersonId is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsPersonIdNull()
		{
			return IsNull(_parent.PersonIdColumn); 
		}
		/// <summary>Sets the value for the field PersonId to null.</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: DuesId</summary>
		public System.Int32 DuesId
		{
			get { return IsDuesIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[_parent.DuesIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field DuesId is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsDuesIdNull()
		{
			return IsNull(_parent.DuesIdColumn); 
		}
		/// <summary>Sets the value for the field DuesId to null.</summary>
		public void SetDuesIdNull()
		{
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: Description</summary>
		public System.String Description
		{
			// A NULL description reads as whatever TypeDefaultValue returns for String. Test
			// IsDescriptionNull when a NULL must be told apart from a stored value.
			get { return IsDescriptionNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field Description is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsDescriptionNull()
		{
			return IsNull(_parent.DescriptionColumn); 
		}
		/// <summary>Sets the value for the field Description to null.</summary>
		public void SetDescriptionNull()
		{
			this[_parent.DescriptionColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: InsertDate</summary>
		public System.String InsertDate
		{
			// The insert and update audit dates are also Strings with no format enforced here.
			// They follow the same NULL-to-default rule as LoanDate.
			get { return IsInsertDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field InsertDate is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn); 
		}
		/// <summary>Sets the value for the field InsertDate to null.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: InsertPersonId</summary>
		public System.Int32 InsertPersonId
		{
			// If InsertPersonId or UpdatePersonId is NULL, the default Int32 comes back. Test the
			// Is...Null method before resolving the person it points to.
			get { return IsInsertPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field InsertPersonId is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn); 
		}
		/// <summary>Sets the value for the field InsertPersonId to null.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: UpdateDate</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field UpdateDate is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn); 
		}
		/// <summary>Sets the value for the field UpdateDate to null.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the Property which maps to databasefield: UpdatePersonId</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the current row for the field UpdatePersonId is NULL, false otherwise.</summary>
		/// <returns></returns>
		public System.Boolean IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn); 
		}
		/// <summary>Sets the value for the field UpdatePersonId to null.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
