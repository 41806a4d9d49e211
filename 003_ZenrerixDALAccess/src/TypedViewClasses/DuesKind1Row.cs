namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	
	
	/// <summary>
	///		Respresents a Row of a typed table or view standalone. (wraps a native DataRow)
	/// </summary>
	public class DuesKind1Row : System.Data.DataRow
	{
		/// <summary>
		/// Row accessors read column handles from this parent, so rows are only valid for a
		/// DuesKind1TypedView whose columns are initialized.
		/// </summary>
		private Zenrerix.DALAccess.TypedViewClasses.DuesKind1TypedView _parent;
		
		/// <summary>
		/// CTor
		/// </summary>
		/// <param name="rowBuilder">DataRowBuilder to build this TypedViewRow</param>
		protected internal DuesKind1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The row builder belongs to the owning table, so this cast only succeeds when the row
			// is created through DuesKind1TypedView.
			_parent = ((Zenrerix.DALAccess.TypedViewClasses.DuesKind1TypedView)(this.Table));
		}
		

		/// <summary> 
		/// Represents the 'Id' field in the Database</summary>
		public System.Int32 Id
		{
			// A null Id reads as the int default from TypeDefaultValue; use IsIdNull to tell it
			// apart from a real id.
			get {	return this.IsIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsIdNull()
		{
			return this.IsNull(_parent.IdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Title' field in the Database</summary>
		public System.String Title
		{
			get {	return this.IsTitleNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsTitleNull()
		{
			return this.IsNull(_parent.TitleColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'Group' field in the Database</summary>
		public System.String Group
		{
			// A null Group reads as the string default, so grouping on this property merges null
			// groups with whatever that default is.
			get {	return this.IsGroupNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GroupColumn]; }
			set { this[_parent.GroupColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsGroupNull()
		{
			return this.IsNull(_parent.GroupColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetGroupNull()
		{
			this[_parent.GroupColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'TopGroup' field in the Database</summary>
		public System.String TopGroup
		{
			get {	return this.IsTopGroupNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TopGroupColumn]; }
			set { this[_parent.TopGroupColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsTopGroupNull()
		{
			return this.IsNull(_parent.TopGroupColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetTopGroupNull()
		{
			this[_parent.TopGroupColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'IsSystematic' field in the Database</summary>
		public System.Boolean IsSystematic
		{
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
		/// Represents the 'HavePenalty' field in the Database</summary>
		public System.Boolean HavePenalty
		{
			// A null HavePenalty reads as the boolean default, so an unset penalty flag looks like
			// a stored value.
			get {	return this.IsHavePenaltyNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.HavePenaltyColumn]; }
			set { this[_parent.HavePenaltyColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsHavePenaltyNull()
		{
			return this.IsNull(_parent.HavePenaltyColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetHavePenaltyNull()
		{
			this[_parent.HavePenaltyColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'DuesTypeId' field in the Database</summary>
		public System.Int32 DuesTypeId
		{
			// A null DuesTypeId reads as the int default; check IsDuesTypeIdNull before using it
			// as a key.
			get {	return this.IsDuesTypeIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesTypeIdColumn]; }
			set { this[_parent.DuesTypeIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value is NULL in the database</summary>
		/// <returns>True if value is null in database, false otherwise.</returns>
		public bool IsDuesTypeIdNull()
		{
			return this.IsNull(_parent.DuesTypeIdColumn);
		}
		
		/// <summary>
		/// Sets to value in the database to NULL.</summary>
		public void SetDuesTypeIdNull()
		{
			this[_parent.DuesTypeIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary> 
		/// Represents the 'InsertDate' field in the Database</summary>
		public System.String InsertDate
		{
			// Insert and update dates are strings, and a null one reads as the string default
			// rather than DBNull.
			get {	return this.IsInsertDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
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
