using System;
using System.Data;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the typed datatable DuesType1</summary>
	public class DuesType1Row : DataRow
	{
		/// <summary>
		/// Cached once in the constructor; a row is only ever built by this table's
		/// NewRowFromBuilder, so the cast to the typed view holds.
		/// </summary>
		private DuesType1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal DuesType1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Rows created through another table type would fail this cast with an
			// InvalidCastException.
			_parent = ((DuesType1TypedView)(this.Table));
		}
		
		#region Class Property Declarations

		/// <summary>Gets / sets the value of TypedView field Id. </summary>
		public System.Int32 Id
		{
			// A database NULL is read back as the type default, so a NULL Id and a stored 0 look
			// the same; use IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field Title. </summary>
		public System.String Title
		{
			// For a string the default is null, so a NULL Title comes back as null, not as an
			// empty string.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field InsertDate. </summary>
		public System.String InsertDate
		{
			// A NULL InsertDate is returned as null; callers that parse the text must handle that
			// before parsing.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field InsertPersonId. </summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as 0, which cannot be told from a stored 0 without
			// IsInsertPersonIdNull.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field UpdateDate. </summary>
		public System.String UpdateDate
		{
			// A NULL UpdateDate is returned as null; rows never updated may hold NULL here.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field UpdatePersonId. </summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId reads as 0; check IsUpdatePersonIdNull before treating 0 as a
			// person key.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			// Setting a value clears any NULL; use SetUpdatePersonIdNull to store NULL again,
			// since the setter takes a non-nullable Int32.
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		#endregion

		#region Included code

		#region Class Property Declarations
		/// <summary>Returns true if the TypedView field Id is NULL, false otherwise.</summary>
		public System.Boolean IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the TypedView field Id to NULL.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field Title is NULL, false otherwise.</summary>
		public System.Boolean IsTitleNull() { return IsNull(_parent.TitleColumn); }
		/// <summary>Sets the TypedView field Title to NULL.</summary>
		public void SetTitleNull() { this[_parent.TitleColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field InsertDate is NULL, false otherwise.</summary>
		public System.Boolean IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the TypedView field InsertDate to NULL.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field InsertPersonId is NULL, false otherwise.</summary>
		public System.Boolean IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the TypedView field InsertPersonId to NULL.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field UpdateDate is NULL, false otherwise.</summary>
		public System.Boolean IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the TypedView field UpdateDate to NULL.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field UpdatePersonId is NULL, false otherwise.</summary>
		public System.Boolean IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the TypedView field UpdatePersonId to NULL.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion

		#endregion
	}
}
