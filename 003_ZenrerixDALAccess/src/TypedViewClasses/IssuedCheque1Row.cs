namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents strong typed DataRow of typed view IssuedCheque1</summary>
	public class IssuedCheque1Row : System.Data.DataRow
	{
		/// <summary>
		/// Holds the owning typed table so accessors can reach its cached columns.
		/// </summary>
		private IssuedCheque1TypedView _parent;

		/// <summary>Initializes a new instance of the <see cref="IssuedCheque1Row"/> class.</summary>
		/// <param name="rowBuilder">DataRow builder instance to build the DataRow with</param>
		protected internal IssuedCheque1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast holds because only IssuedCheque1TypedView.NewRowFromBuilder constructs
			// these rows.
			_parent = (IssuedCheque1TypedView)this.Table;
		}

		/// <summary>Gets / sets value of Id. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.Id</remarks>
		public System.Int32 Id
		{
			// A null Id reads as the Int32 default and looks like a stored zero; check IsIdNull
			// first when that matters.
			get { return IsIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of Number. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.Number</remarks>
		public System.String Number
		{
			// Number is text, so leading zeros or other characters stored in the view are kept.
			get { return IsNumberNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NumberColumn]; }
			set { this[_parent.NumberColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsNumberNull() { return IsNull(_parent.NumberColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetNumberNull() { this[_parent.NumberColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of ChequeDate. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.ChequeDate</remarks>
		public System.String ChequeDate
		{
			// A null date gives the string default from TypeDefaultValue instead of DBNull, so
			// callers must allow for that value.
			get { return IsChequeDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ChequeDateColumn]; }
			set { this[_parent.ChequeDateColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsChequeDateNull() { return IsNull(_parent.ChequeDateColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetChequeDateNull() { this[_parent.ChequeDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of Amount. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.Amount</remarks>
		public System.Double Amount
		{
			// A null amount reads as the Double default and looks like a real zero amount; use
			// IsAmountNull to tell them apart.
			get { return IsAmountNull() ? (System.Double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			// Assigning double.NaN or infinity is not rejected here.
			set { this[_parent.AmountColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsAmountNull() { return IsNull(_parent.AmountColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetAmountNull() { this[_parent.AmountColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of VosoolDate. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.VosoolDate</remarks>
		public System.String VosoolDate
		{
			// Null handling is the same as ChequeDate; use IsVosoolDateNull to find rows without
			// this date.
			get { return IsVosoolDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.VosoolDateColumn]; }
			set { this[_parent.VosoolDateColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsVosoolDateNull() { return IsNull(_parent.VosoolDateColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetVosoolDateNull() { this[_parent.VosoolDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of ReturnBackDate. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.ReturnBackDate</remarks>
		public System.String ReturnBackDate
		{
			// Null returns the string default; IsReturnBackDateNull tells whether the date is
			// actually set.
			get { return IsReturnBackDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ReturnBackDateColumn]; }
			set { this[_parent.ReturnBackDateColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsReturnBackDateNull() { return IsNull(_parent.ReturnBackDateColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetReturnBackDateNull() { this[_parent.ReturnBackDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of AccountId. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.AccountId</remarks>
		public System.Int32 AccountId
		{
			// A null account reads as the Int32 default and can look like a real id; check
			// IsAccountIdNull before using it as a key.
			get { return IsAccountIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AccountIdColumn]; }
			set { this[_parent.AccountIdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsAccountIdNull() { return IsNull(_parent.AccountIdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetAccountIdNull() { this[_parent.AccountIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of Comment. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.Comment</remarks>
		public System.String Comment
		{
			// A null comment comes back as the string default rather than DBNull.
			get { return IsCommentNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[_parent.CommentColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsCommentNull() { return IsNull(_parent.CommentColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetCommentNull() { this[_parent.CommentColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of Ssid. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.Ssid</remarks>
		public System.String Ssid
		{
			get { return IsSsidNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SsidColumn]; }
			set { this[_parent.SsidColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsSsidNull() { return IsNull(_parent.SsidColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetSsidNull() { this[_parent.SsidColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of DarVajh. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.DarVajh</remarks>
		public System.String DarVajh
		{
			// A null value returns the string default; use IsDarVajhNull to tell null from a
			// stored value.
			get { return IsDarVajhNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DarVajhColumn]; }
			set { this[_parent.DarVajhColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsDarVajhNull() { return IsNull(_parent.DarVajhColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetDarVajhNull() { this[_parent.DarVajhColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of CheckBookId. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.CheckBookId</remarks>
		public System.Int32 CheckBookId
		{
			// A null cheque book id reads as the Int32 default; check IsCheckBookIdNull before
			// using it as a key.
			get { return IsCheckBookIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CheckBookIdColumn]; }
			set { this[_parent.CheckBookIdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsCheckBookIdNull() { return IsNull(_parent.CheckBookIdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetCheckBookIdNull() { this[_parent.CheckBookIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of InsertDate. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.InsertDate</remarks>
		public System.String InsertDate
		{
			// Audit dates are strings, so any comparison between them is textual, not
			// chronological.
			get { return IsInsertDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of InsertPersonId. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.InsertPersonId</remarks>
		public System.Int32 InsertPersonId
		{
			// A missing inserting person reads as the Int32 default; IsInsertPersonIdNull tells
			// the cases apart.
			get { return IsInsertPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of UpdateDate. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.UpdateDate</remarks>
		public System.String UpdateDate
		{
			// Audit dates are plain text; a null date gives the string default.
			get { return IsUpdateDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of UpdatePersonId. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IssuedCheque1.UpdatePersonId</remarks>
		public System.Int32 UpdatePersonId
		{
			// A never-updated row may hold null here, which reads as the Int32 default unless
			// IsUpdatePersonIdNull is checked.
			get { return IsUpdatePersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
