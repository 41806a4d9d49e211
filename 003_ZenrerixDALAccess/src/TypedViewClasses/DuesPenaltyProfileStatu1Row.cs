using System;
using System.Data;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the typed datatable DuesPenaltyProfileStatu1</summary>
	public class DuesPenaltyProfileStatu1Row : DataRow
	{
		/// <summary>
		/// Cached once in the constructor; a row is only ever built by this table's
		/// NewRowFromBuilder, so the cast to the typed view holds.
		/// </summary>
		private DuesPenaltyProfileStatu1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal DuesPenaltyProfileStatu1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Rows created through another table type would fail this cast with an
			// InvalidCastException.
			_parent = ((DuesPenaltyProfileStatu1TypedView)(this.Table));
		}
		
		#region Class Property Declarations

		/// <summary>Gets / sets the value of TypedView field Id. </summary>
		public System.Int32 Id
		{
			// A database NULL is read back as the type default, so a NULL Id and a stored 0 look
			// the same here; use IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field DuesId. </summary>
		public System.Int32 DuesId
		{
			// As with Id, a NULL DuesId is returned as 0; check IsDuesIdNull before treating 0 as
			// a real key.
			get { return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[_parent.DuesIdColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field PenaltyProfileId. </summary>
		public System.Int32 PenaltyProfileId
		{
			// A NULL PenaltyProfileId is returned as 0 rather than throwing on the cast from
			// DBNull.
			get { return IsPenaltyProfileIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PenaltyProfileIdColumn]; }
			set { this[_parent.PenaltyProfileIdColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field LastPenaltyDate. </summary>
		public System.String LastPenaltyDate
		{
			// For a string the default is null, so a NULL LastPenaltyDate comes back as null, not
			// as an empty string.
			get { return IsLastPenaltyDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.LastPenaltyDateColumn]; }
			set { this[_parent.LastPenaltyDateColumn] = value; }
		}

		/// <summary>Gets / sets the value of TypedView field NumberOfOccurrence. </summary>
		public System.Int32 NumberOfOccurrence
		{
			// A NULL count and a count of 0 both read as 0; IsNumberOfOccurrenceNull is the only
			// way to tell whether the view gave a value.
			get { return IsNumberOfOccurrenceNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.NumberOfOccurrenceColumn]; }
			// Setting a value clears any NULL; use SetNumberOfOccurrenceNull to store NULL again,
			// since the setter takes a non-nullable Int32.
			set { this[_parent.NumberOfOccurrenceColumn] = value; }
		}
		#endregion

		#region Included code

		#region Class Property Declarations
		/// <summary>Returns true if the TypedView field Id is NULL, false otherwise.</summary>
		public System.Boolean IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the TypedView field Id to NULL.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field DuesId is NULL, false otherwise.</summary>
		public System.Boolean IsDuesIdNull() { return IsNull(_parent.DuesIdColumn); }
		/// <summary>Sets the TypedView field DuesId to NULL.</summary>
		public void SetDuesIdNull() { this[_parent.DuesIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field PenaltyProfileId is NULL, false otherwise.</summary>
		public System.Boolean IsPenaltyProfileIdNull() { return IsNull(_parent.PenaltyProfileIdColumn); }
		/// <summary>Sets the TypedView field PenaltyProfileId to NULL.</summary>
		public void SetPenaltyProfileIdNull() { this[_parent.PenaltyProfileIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field LastPenaltyDate is NULL, false otherwise.</summary>
		public System.Boolean IsLastPenaltyDateNull() { return IsNull(_parent.LastPenaltyDateColumn); }
		/// <summary>Sets the TypedView field LastPenaltyDate to NULL.</summary>
		public void SetLastPenaltyDateNull() { this[_parent.LastPenaltyDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns true if the TypedView field NumberOfOccurrence is NULL, false otherwise.</summary>
		public System.Boolean IsNumberOfOccurrenceNull() { return IsNull(_parent.NumberOfOccurrenceColumn); }
		/// <summary>Sets the TypedView field NumberOfOccurrence to NULL.</summary>
		public void SetNumberOfOccurrenceNull() { this[_parent.NumberOfOccurrenceColumn] = System.Convert.DBNull; }
		#endregion

		#endregion
	}
}
