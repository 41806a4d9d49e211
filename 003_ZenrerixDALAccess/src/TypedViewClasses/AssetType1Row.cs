namespace Zenrerix.DALAccess.TypedViewClasses
{
    using System;
    using System.Data;
    using SD.LLBLGen.Pro.ORMSupportClasses;
    using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Typed datarow for the typed datatable AssetType1</summary>
	public class AssetType1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor from the owning table; every property reads its DataColumn
		/// through this, so a row only works inside an AssetType1TypedView.
		/// </summary>
		private AssetType1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal AssetType1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast throws InvalidCastException if the row builder belongs to any other table
			// type, so rows must be created by AssetType1TypedView.
			this._parent = ((AssetType1TypedView)(this.Table));
		}

		#region Class Property Declarations
		/// <summary> TypedView field 'Id'. </summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default, so a missing value and a stored 0 look the
			// same here; call IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];}
			// Assigning a value never clears the NULL flag by itself being zero; the column simply
			// holds 0 afterwards, and IsIdNull returns false.
			set { this[_parent.IdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Id' is NULL, false otherwise.</summary>
		public bool IsIdNull() 
		{
			return IsNull(_parent.IdColumn);
		}

		/// <summary> Sets the value in the TypedView field Id to NULL.</summary>
		public void SetIdNull() 
		{
			// DBNull is the ADO.NET marker for a database NULL; writing it makes the getter fall
			// back to the default again.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Title'. </summary>
		public System.String Title
		{
			// For strings the fallback is the type default from TypeDefaultValue, so callers
			// should be ready for whatever that returns rather than assume a non-empty text.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn];}
			set { this[_parent.TitleColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Title' is NULL, false otherwise.</summary>
		public bool IsTitleNull() 
		{
			return IsNull(_parent.TitleColumn);
		}

		/// <summary> Sets the value in the TypedView field Title to NULL.</summary>
		public void SetTitleNull() 
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'TopGroup'. </summary>
		public System.String TopGroup
		{
			get { return IsTopGroupNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TopGroupColumn];}
			set { this[_parent.TopGroupColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'TopGroup' is NULL, false otherwise.</summary>
		public bool IsTopGroupNull() 
		{
			return IsNull(_parent.TopGroupColumn);
		}

		/// <summary> Sets the value in the TypedView field TopGroup to NULL.</summary>
		public void SetTopGroupNull() 
		{
			this[_parent.TopGroupColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Group'. </summary>
		public System.String Group
		{
			get { return IsGroupNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GroupColumn];}
			set { this[_parent.GroupColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Group' is NULL, false otherwise.</summary>
		public bool IsGroupNull() 
		{
			return IsNull(_parent.GroupColumn);
		}

		/// <summary> Sets the value in the TypedView field Group to NULL.</summary>
		public void SetGroupNull() 
		{
			this[_parent.GroupColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'InsertDate'. </summary>
		public System.String InsertDate
		{
			// The date is kept as a string column, so no date parsing or culture handling happens
			// at this layer.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'InsertDate' is NULL, false otherwise.</summary>
		public bool IsInsertDateNull() 
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary> Sets the value in the TypedView field InsertDate to NULL.</summary>
		public void SetInsertDateNull() 
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'InsertPersonId'. </summary>
		public System.Int32 InsertPersonId
		{
			// As with Id, a NULL person id and a stored 0 both read back as 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'InsertPersonId' is NULL, false otherwise.</summary>
		public bool IsInsertPersonIdNull() 
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary> Sets the value in the TypedView field InsertPersonId to NULL.</summary>
		public void SetInsertPersonIdNull() 
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'UpdateDate'. </summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'UpdateDate' is NULL, false otherwise.</summary>
		public bool IsUpdateDateNull() 
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary> Sets the value in the TypedView field UpdateDate to NULL.</summary>
		public void SetUpdateDateNull() 
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'UpdatePersonId'. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'UpdatePersonId' is NULL, false otherwise.</summary>
		public bool IsUpdatePersonIdNull() 
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary> Sets the value in the TypedView field UpdatePersonId to NULL.</summary>
		public void SetUpdatePersonIdNull() 
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}

		#endregion
	}
}
