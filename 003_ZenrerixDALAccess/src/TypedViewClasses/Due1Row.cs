namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	
	
	/// <summary>
	///		Respresents a Row of a typed table or view standalone. (wraps a native DataRow)
	/// </summary>
	public class Due1Row : System.Data.DataRow
	{
		/// <summary>
		/// Column handles are read from the owning table instead of looked up by name, so every
		/// accessor depends on the table's column fields having been set before any row is built.
		/// </summary>
		private Zenrerix.DALAccess.TypedViewClasses.Due1TypedView _parent;
		
		/// <summary>
		/// CTor
		/// </summary>
		/// <param name="rowBuilder">DataRowBuilder to build this TypedViewRow</param>
		protected internal Due1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The row builder only ever comes from a table of type Due1TypedView; a row built for
			// any other table type fails this cast and throws InvalidCastException at
			// construction.
			_parent = ((Zenrerix.DALAccess.TypedViewClasses.Due1TypedView)(this.Table));
		}
		
		/// <summary> 
		/// Represents the 'Id' field in the Database</summary>
		public System.Int32 Id
		{
			// A database NULL reads as the type default from TypeDefaultValue rather than
			// throwing, so a null Id cannot be told apart from a stored default without calling
			// IsIdNull first.
			get {	return this.IsIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsIdNull()
		{
			// This is the only reliable null test for Id, because the getter hides DBNull behind a
			// default value.
			return this.IsNull(_parent.IdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetIdNull()
		{
			// DBNull is written directly, because the typed setter takes a non-nullable int and
			// cannot express NULL.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'AdditionalTitle' field in the Database</summary>
		public System.String AdditionalTitle
		{
			// A null title reads as the string default from TypeDefaultValue; callers that need to
			// tell missing from empty text should check IsAdditionalTitleNull.
			get {	return this.IsAdditionalTitleNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.AdditionalTitleColumn]; }
			set { this[_parent.AdditionalTitleColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsAdditionalTitleNull()
		{
			return this.IsNull(_parent.AdditionalTitleColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetAdditionalTitleNull()
		{
			this[_parent.AdditionalTitleColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'DuesDate' field in the Database</summary>
		public System.String DuesDate
		{
			// Due dates are held as strings, so ordering or comparing them follows text rules, not
			// calendar rules, unless the stored format sorts the same way as the dates.
			get {	return this.IsDuesDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DuesDateColumn]; }
			set { this[_parent.DuesDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsDuesDateNull()
		{
			return this.IsNull(_parent.DuesDateColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetDuesDateNull()
		{
			this[_parent.DuesDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Paid' field in the Database</summary>
		public System.Boolean Paid
		{
			// A null Paid flag reads as the boolean default, so an unknown payment state looks
			// like a stored value unless IsPaidNull is checked.
			get {	return this.IsPaidNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidColumn]; }
			set { this[_parent.PaidColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPaidNull()
		{
			return this.IsNull(_parent.PaidColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPaidNull()
		{
			this[_parent.PaidColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Amount' field in the Database</summary>
		public System.Double Amount
		{
			// A null Amount reads as the double default, which is indistinguishable from a real
			// stored amount when totalling; check IsAmountNull where that matters.
			get {	return this.IsAmountNull() ? (System.Double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsAmountNull()
		{
			return this.IsNull(_parent.AmountColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'PaidAmount' field in the Database</summary>
		public System.Double PaidAmount
		{
			// The same null rule applies to PaidAmount, so comparing it with Amount gives no sign
			// of missing data unless IsPaidAmountNull is checked first.
			get {	return this.IsPaidAmountNull() ? (System.Double)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaidAmountColumn]; }
			set { this[_parent.PaidAmountColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPaidAmountNull()
		{
			return this.IsNull(_parent.PaidAmountColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPaidAmountNull()
		{
			this[_parent.PaidAmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'PaidDate' field in the Database</summary>
		public System.String PaidDate
		{
			// The paid date is a string like DuesDate, and a null one reads as the string default
			// rather than DBNull.
			get {	return this.IsPaidDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PaidDateColumn]; }
			set { this[_parent.PaidDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPaidDateNull()
		{
			return this.IsNull(_parent.PaidDateColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPaidDateNull()
		{
			this[_parent.PaidDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'UnitIdnew' field in the Database</summary>
		public System.Int32 UnitIdnew
		{
			// A null unit id reads as the int default, which could collide with a real key value;
			// check IsUnitIdnewNull before using it to look up a unit.
			get {	return this.IsUnitIdnewNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn]; }
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsUnitIdnewNull()
		{
			return this.IsNull(_parent.UnitIdnewColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetUnitIdnewNull()
		{
			this[_parent.UnitIdnewColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'PersonId' field in the Database</summary>
		public System.Int32 PersonId
		{
			// The same rule applies to PersonId: null and the int default read the same.
			get {	return this.IsPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[_parent.PersonIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPersonIdNull()
		{
			return this.IsNull(_parent.PersonIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'PersonUnitId' field in the Database</summary>
		public System.Int32 PersonUnitId
		{
			get {	return this.IsPersonUnitIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonUnitIdColumn]; }
			set { this[_parent.PersonUnitIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPersonUnitIdNull()
		{
			return this.IsNull(_parent.PersonUnitIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPersonUnitIdNull()
		{
			this[_parent.PersonUnitIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'IsSystematic' field in the Database</summary>
		public System.Boolean IsSystematic
		{
			// A null IsSystematic reads as the boolean default, so a null flag counts as a stored
			// value in any filter on this property.
			get {	return this.IsIsSystematicNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsSystematicColumn]; }
			set { this[_parent.IsSystematicColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsIsSystematicNull()
		{
			return this.IsNull(_parent.IsSystematicColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetIsSystematicNull()
		{
			this[_parent.IsSystematicColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Shared' field in the Database</summary>
		public System.Boolean Shared
		{
			get {	return this.IsSharedNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.SharedColumn]; }
			set { this[_parent.SharedColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsSharedNull()
		{
			return this.IsNull(_parent.SharedColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetSharedNull()
		{
			this[_parent.SharedColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'NoPenalty' field in the Database</summary>
		public System.Boolean NoPenalty
		{
			// A null NoPenalty reads as the boolean default, so a missing flag is reported as a
			// real setting unless IsNoPenaltyNull is checked.
			get {	return this.IsNoPenaltyNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.NoPenaltyColumn]; }
			set { this[_parent.NoPenaltyColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsNoPenaltyNull()
		{
			return this.IsNull(_parent.NoPenaltyColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetNoPenaltyNull()
		{
			this[_parent.NoPenaltyColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Comments' field in the Database</summary>
		public System.String Comments
		{
			get {	return this.IsCommentsNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentsColumn]; }
			set { this[_parent.CommentsColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsCommentsNull()
		{
			return this.IsNull(_parent.CommentsColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetCommentsNull()
		{
			this[_parent.CommentsColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'DuesKindId' field in the Database</summary>
		public System.Int32 DuesKindId
		{
			// A null DuesKindId reads as the int default, which may match no DuesKind1Row Id;
			// check IsDuesKindIdNull before joining on it.
			get {	return this.IsDuesKindIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesKindIdColumn]; }
			set { this[_parent.DuesKindIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsDuesKindIdNull()
		{
			return this.IsNull(_parent.DuesKindIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetDuesKindIdNull()
		{
			this[_parent.DuesKindIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'CostId' field in the Database</summary>
		public System.Int32 CostId
		{
			get {	return this.IsCostIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[_parent.CostIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsCostIdNull()
		{
			return this.IsNull(_parent.CostIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetCostIdNull()
		{
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'PaymentDeadline' field in the Database</summary>
		public System.String PaymentDeadline
		{
			// The deadline is also a string, so comparing it with DuesDate or PaidDate is a text
			// comparison.
			get {	return this.IsPaymentDeadlineNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PaymentDeadlineColumn]; }
			set { this[_parent.PaymentDeadlineColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsPaymentDeadlineNull()
		{
			return this.IsNull(_parent.PaymentDeadlineColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetPaymentDeadlineNull()
		{
			this[_parent.PaymentDeadlineColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'GroupId' field in the Database</summary>
		public System.Int32 GroupId
		{
			get {	return this.IsGroupIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsGroupIdNull()
		{
			return this.IsNull(_parent.GroupIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'InsertDate' field in the Database</summary>
		public System.String InsertDate
		{
			get {	return this.IsInsertDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			// Assigning null to a string property here stores null, not DBNull; use
			// SetInsertDateNull to mark the column as NULL.
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'InsertPersonId' field in the Database</summary>
		public System.Int32 InsertPersonId
		{
			get {	return this.IsInsertPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'UpdateDate' field in the Database</summary>
		public System.String UpdateDate
		{
			get {	return this.IsUpdateDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'UpdatePersonId' field in the Database</summary>
		public System.Int32 UpdatePersonId
		{
			get {	return this.IsUpdatePersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
