using System;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a row of the typed view 'PersonAsset1'<br/><br/></summary>
	public class PersonAsset1Row : DataRow
	{
		/// <summary>
		/// Cached once in the constructor so every property reaches its column through the typed
		/// view rather than looking the column up by name on each access.
		/// </summary>
		private PersonAsset1TypedView _parent;

		/// <summary>CTor</summary> 
		protected internal PersonAsset1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast only succeeds when the row was built by PersonAsset1TypedView, which is
			// what NewRowFromBuilder guarantees; a row from any other table would throw
			// InvalidCastException here.
			_parent = ((PersonAsset1TypedView)(this.Table));
		}

		/// <summary>Returns the value of property Id, or the default value of the type if the value is null</summary>
		public System.Int32 Id
		{
			// A NULL Id reads back as 0, the same as a stored 0, so callers that must tell the two
			// apart have to check IsIdNull first.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.IdColumn])); }
			// Assigning a value here is the only way to clear a NULL again; the setter never
			// writes DBNull itself.
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if property Id is NULL</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of property Id to NULL</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property AssetTypeId, or the default value of the type if the value is null</summary>
		public System.Int32 AssetTypeId
		{
			// A NULL asset type reads as 0, so a missing reference cannot be told from id 0
			// without IsAssetTypeIdNull.
			get { return IsAssetTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.AssetTypeIdColumn])); }
			set { this[_parent.AssetTypeIdColumn] = value; }
		}

		/// <summary>Returns true if property AssetTypeId is NULL</summary>
		public bool IsAssetTypeIdNull() { return IsNull(_parent.AssetTypeIdColumn); }
		/// <summary>Sets the value of property AssetTypeId to NULL</summary>
		public void SetAssetTypeIdNull() { this[_parent.AssetTypeIdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property PersonUnitId, or the default value of the type if the value is null</summary>
		public System.Int32 PersonUnitId
		{
			// A NULL PersonUnitId also reads as 0; check IsPersonUnitIdNull before using the value
			// as a key.
			get { return IsPersonUnitIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.PersonUnitIdColumn])); }
			set { this[_parent.PersonUnitIdColumn] = value; }
		}

		/// <summary>Returns true if property PersonUnitId is NULL</summary>
		public bool IsPersonUnitIdNull() { return IsNull(_parent.PersonUnitIdColumn); }
		/// <summary>Sets the value of property PersonUnitId to NULL</summary>
		public void SetPersonUnitIdNull() { this[_parent.PersonUnitIdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Number, or the default value of the type if the value is null</summary>
		public System.String Number
		{
			// For string columns the default is null, so a NULL Number comes back as a null
			// reference, not an empty string.
			get { return IsNumberNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.NumberColumn])); }
			set { this[_parent.NumberColumn] = value; }
		}

		/// <summary>Returns true if property Number is NULL</summary>
		public bool IsNumberNull() { return IsNull(_parent.NumberColumn); }
		/// <summary>Sets the value of property Number to NULL</summary>
		public void SetNumberNull() { this[_parent.NumberColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Comment, or the default value of the type if the value is null</summary>
		public System.String Comment
		{
			// A NULL Comment reads as null; an empty string stored in the column stays distinct
			// from NULL.
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.CommentColumn])); }
			set { this[_parent.CommentColumn] = value; }
		}

		/// <summary>Returns true if property Comment is NULL</summary>
		public bool IsCommentNull() { return IsNull(_parent.CommentColumn); }
		/// <summary>Sets the value of property Comment to NULL</summary>
		public void SetCommentNull() { this[_parent.CommentColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property InsertDate, or the default value of the type if the value is null</summary>
		public System.String InsertDate
		{
			// InsertDate is held as text, so no date parsing or validation happens in this row;
			// whatever format was stored comes back unchanged.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.InsertDateColumn])); }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if property InsertDate is NULL</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of property InsertDate to NULL</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property InsertPersonId, or the default value of the type if the value is null</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as 0, just like the other integer columns.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.InsertPersonIdColumn])); }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if property InsertPersonId is NULL</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of property InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UpdateDate, or the default value of the type if the value is null</summary>
		public System.String UpdateDate
		{
			// UpdateDate is text like InsertDate, so comparing two values compares strings, not
			// dates.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.UpdateDateColumn])); }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if property UpdateDate is NULL</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of property UpdateDate to NULL</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UpdatePersonId, or the default value of the type if the value is null</summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId reads as 0; use IsUpdatePersonIdNull to tell "never updated"
			// from a stored 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.UpdatePersonIdColumn])); }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if property UpdatePersonId is NULL</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of property UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
