using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the typed view 'PersonAssetType1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PersonAssetType1TypedView : TypedViewBase<PersonAssetType1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// The column fields are set in InitClass for a new table and looked up again by name in
		/// InitMembers after deserialization or cloning; every row accessor reads them through the
		/// parent table.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnName;
		private DataColumn _columnComment;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Rebuilt from the factory in both InitClass and InitMembers, so after cloning or
		/// deserialization it is a fresh object, not one shared with the source table.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// Static and filled once by the static constructor, so every instance of this typed view
		/// shares the same tables and a change made through one is seen by all.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Matches the seven columns created in InitClass; if a column is added or removed, this
		/// count and the custom-property setup must change with it.
		/// </summary>
		private const int AmountOfFields = 7;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static PersonAssetType1TypedView()
		{
			// Runs before the first instance or static access, so CustomProperties and
			// FieldsCustomProperties are never null when read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="PersonAssetType1TypedView"/> class.</summary>
		public PersonAssetType1TypedView()
			: base("PersonAssetType1")
		{
			// Creates the columns in the order Id, Name, Comment, InsertDate, InsertPersonId,
			// UpdateDate, UpdatePersonId, so column indexes follow that order.
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="PersonAssetType1TypedView"/> class.</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		protected PersonAssetType1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context) 
		{
			// With optimized serialization the column fields are not looked up here and stay null
			// until something else sets them; only the non-optimized path rebinds them by name.
			if (SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// The base constructor has already restored the columns, so they are found by name
				// rather than created again, which would add duplicates.
				InitMembers();
			}
		}

		/// <summary>Returns the IEntityFields2 object for the field with the name specified inside an IEntityFields2 instance</summary>
		/// <returns></returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new, empty row object and returns that.</summary>
		/// <param name="rowBuilder">Supplied by .NET to create the new row with</param>
		/// <returns>the new row</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// DataTable calls this for every new row, so each row is a PersonAssetType1Row and can
			// read its columns through the typed parent.
			return new PersonAssetType1Row(rowBuilder);
		}

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty table, keyed by the same names used for the columns;
			// Hashtable.Add throws on a duplicate key, so every name must appear once.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Name", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Resets the table name to match the view name passed to the base constructor.
			TableName = "PersonAssetType1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnName = GeneralUtils.CreateTypedDataTableColumn("Name", @"Name", typeof(System.String), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns);
			// InsertDate and UpdateDate are typed as strings, not DateTime, so values come back as
			// text and are not parsed here.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			// Ids of the people who created or changed the record are held as Int32, the same type
			// as Id.
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonAssetType1TypedView);
			// Called last, once all columns and field info exist, so a handler can rely on them.
			OnInitialized();
		}

		/// <summary>Initializes the member variables.</summary>
		private void InitMembers()
		{
			// Lookup by name returns null if a column is missing, and the row accessors would then
			// fail when they use it.
			_columnId = base.Columns["Id"];
			_columnName = base.Columns["Name"];
			_columnComment = base.Columns["Comment"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonAssetType1TypedView);
		}
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies only the schema into a new instance from CreateInstance;
			// InitMembers then binds the clone's fields to its own columns and not to this
			// table's.
			PersonAssetType1TypedView cloneToReturn = (PersonAssetType1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Returning the derived type keeps clones and copies typed, so the cast in Clone
			// succeeds.
			return new PersonAssetType1TypedView();
		}

		#region Class Property Declarations

		/// <summary>Gets the hashtable with the custom properties of this TypedView type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}

		/// <summary>Gets the hashtable with the custom properties of the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Gets the custom properties hashtable of this TypedView type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return PersonAssetType1TypedView.CustomProperties; } }

		/// <summary>Gets the custom properties hashtable of the field fields of this TypedView type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return PersonAssetType1TypedView.FieldsCustomProperties; } }

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field Name</summary>
		internal DataColumn NameColumn { get { return _columnName; } }
		/// <summary>Returns the column object belonging to the TypedView field Comment</summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit ITypedView2 member that passes through the row count of the underlying table.
		/// </summary>
		int ITypedView2.Count
		{
			get { return base.Count; }
		}
	
		#endregion
	}

	/// <summary>Typed datarow for the typed datatable PersonAssetType1</summary>
	public class PersonAssetType1Row : DataRow
	{
		/// <summary>
		/// Kept so each accessor can reach the typed column objects without casting Table every
		/// time.
		/// </summary>
		private PersonAssetType1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal PersonAssetType1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast succeeds only when the row is built by PersonAssetType1TypedView, which
			// NewRowFromBuilder makes sure of.
			_parent = (PersonAssetType1TypedView)this.Table;
		}
		


		#region Class Property Declarations
		/// <summary>Gets / sets the value of the TypedView field Id.<br/></summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default rather than throwing, so call IsIdNull to tell
			// NULL apart from a stored zero.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set	{ this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of field Id is NULL, false otherwise</summary>
		public bool IsIdNull()
		{
			return this.IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value of field Id to NULL</summary>
		public void SetIdNull()
		{
			// Stores DBNull, not a C# null; after this IsIdNull is true and Id reads as the
			// default value.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field Name.<br/></summary>
		public System.String Name
		{
			// A NULL Name reads as the String default given by TypeDefaultValue; use IsNameNull to
			// tell that apart from a stored value.
			get { return IsNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NameColumn]; }
			set	{ this[_parent.NameColumn] = value; }
		}

		/// <summary>Returns true if the value of field Name is NULL, false otherwise</summary>
		public bool IsNameNull()
		{
			return this.IsNull(_parent.NameColumn);
		}
		
		/// <summary>Sets the value of field Name to NULL</summary>
		public void SetNameNull()
		{
			this[_parent.NameColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field Comment.<br/></summary>
		public System.String Comment
		{
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set	{ this[_parent.CommentColumn] = value; }
		}

		/// <summary>Returns true if the value of field Comment is NULL, false otherwise</summary>
		public bool IsCommentNull()
		{
			return this.IsNull(_parent.CommentColumn);
		}
		
		/// <summary>Sets the value of field Comment to NULL</summary>
		public void SetCommentNull()
		{
			this[_parent.CommentColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertDate.<br/></summary>
		public System.String InsertDate
		{
			// The value is returned as text just as stored, with no date conversion.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set	{ this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertDate is NULL, false otherwise</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of field InsertDate to NULL</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.<br/></summary>
		public System.Int32 InsertPersonId
		{
			// Zero is returned both for a NULL and for a stored zero, so check
			// IsInsertPersonIdNull when the difference matters.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set	{ this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertPersonId is NULL, false otherwise</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of field InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdateDate.<br/></summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set	{ this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdateDate is NULL, false otherwise</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of field UpdateDate to NULL</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.<br/></summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set	{ this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdatePersonId is NULL, false otherwise</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of field UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
		#endregion
		
	}
}
