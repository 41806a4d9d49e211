using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.CompilerServices;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;




namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view class for the typed view 'UnitAssetType1'.<br/><br/>
	/// </summary>
	[Serializable()]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class UnitAssetType1TypedView : TypedViewBase<UnitAssetType1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Each column field is set either by InitClass or by InitMembers. Row accessors index
		/// through them, so they must be set before any row value is read or written.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnName;
		private DataColumn _columnComment;
		private DataColumn _columnUnit;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// Static, so one set of custom-property tables is shared by every instance of this view.
		/// Changes are visible across instances.
		/// </summary>
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;

		/// <summary>The custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties {get {return _customProperties;}}

		/// <summary>The custom properties for the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return UnitAssetType1TypedView.CustomProperties;}}

		/// <summary>The custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get {return _fieldsCustomProperties;}}

		/// <summary>The custom properties for the fields of the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return UnitAssetType1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Statics
		/// <summary>
		/// Equals the number of columns created in InitClass (8). Keep it in step with the column
		/// list.
		/// </summary>
		private const int AmountOfFields = 8;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static UnitAssetType1TypedView()
		{
			// Runs once per type, before first use, so the shared hashtables exist before any
			// static accessor or instance reads them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Populates the hashtables with an empty custom property table per field.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names in InitClass and InitMembers. A duplicate key makes
			// Hashtable.Add throw inside the static constructor.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Name", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Unit", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		#endregion
		
		/// <summary>CTor</summary>
		public UnitAssetType1TypedView() : base("UnitAssetType1")
		{
			InitClass();
		}

		/// <summary>DeSerialization CTor</summary>
		protected UnitAssetType1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Columns are restored with the deserialized table, and the fields are rebound only
			// when no serialization optimization is set. Otherwise the column fields and _fields
			// stay unset here.
			if (SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the fields of this typed view.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}


		/// <summary>Creates the DataRow instance this datatable will contain</summary>
		/// <param name="rowBuilder">Supplied row builder to pass on to the DataRow object</param>
		/// <returns>the created UnitAssetType1Row typed DataRow instance.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Every row of this table is a UnitAssetType1Row. The row constructor relies on that
			// to cast its table.
			return new UnitAssetType1Row(rowBuilder);
		}
		
		/// <summary>Initializes the class with empty data, as when a new empty table is requested.</summary>
		protected override void InitClass()
		{
			// Name, Comment, Unit and the audit dates are all strings. None of them is
			// length-checked or parsed in this layer.
			TableName = "UnitAssetType1";

			// Create the columns collection
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnName = GeneralUtils.CreateTypedDataTableColumn("Name", "Name", typeof(System.String), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", "Comment", typeof(System.String), base.Columns);
			_columnUnit = GeneralUtils.CreateTypedDataTableColumn("Unit", "Unit", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAssetType1TypedView);
			// Called only after all columns and _fields are set, so initialization hooks see a
			// complete table.
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns already present in the table.</summary>
		private void InitMembers()
		{
			// Lookup by name. A mismatch with InitClass leaves the field null until a row accessor
			// fails on it.
			_columnId = base.Columns["Id"];
			_columnName = base.Columns["Name"];
			_columnComment = base.Columns["Comment"];
			_columnUnit = base.Columns["Unit"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAssetType1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone does not set this class's private column fields for the new table.
			UnitAssetType1TypedView cloneToReturn = (UnitAssetType1TypedView)base.Clone();
			// Rebinds the clone's fields to its own columns, so its rows do not index through
			// another table's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new UnitAssetType1TypedView();
		}
		
		#region Class Property Declarations

		/// <summary>The number of rows in this typed view.</summary>
		int ITypedView2.Count
		{
			// Explicit interface member. The row count is reached through ITypedView2 only.
			get { return base.Count; }
		}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field Name</summary>
		internal DataColumn NameColumn { get { return _columnName; } }
		/// <summary>Returns the column object belonging to the TypedView field Comment</summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Returns the column object belonging to the TypedView field Unit</summary>
		internal DataColumn UnitColumn { get { return _columnUnit; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		#endregion
	}

	/// <summary>Strongly Typed DataRow for the typed view 'UnitAssetType1'</summary>
	public class UnitAssetType1Row : DataRow
	{
		#region Class Member Declarations
		/// <summary>
		/// Cached at construction. A row always reads through the table that created it.
		/// </summary>
		private UnitAssetType1TypedView _parent;
		#endregion
		
		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Fields collection required for DataRow instance</param>
		protected internal UnitAssetType1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Throws InvalidCastException if the row builder belongs to any other table type.
			_parent = (UnitAssetType1TypedView)base.Table;
		}
		
		#region Class Property Declarations
		/// <summary>Gets or sets the Id value of the TypedView field 'Id'<br/><br/></summary>
		public System.Int32 Id
		{
			get 
			{
				// A database NULL reads as the Int32 default (0), so NULL and a stored 0 look
				// alike. Use IsIdNull to tell them apart.
				return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];
			}
			set 
			{ 
				this[_parent.IdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Id is NULL in the database</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of field Id to NULL, marking it NULL in the database.</summary>
		public void SetIdNull()	{ this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the Name value of the TypedView field 'Name'<br/><br/></summary>
		public System.String Name
		{
			get 
			{
				// A NULL name returns the string type default. Check IsNameNull when a missing
				// name must be told apart from a stored value.
				return IsNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NameColumn];
			}
			set 
			{ 
				// Assigning null is stored as DBNull by DataRow, the same as SetNameNull.
				this[_parent.NameColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Name is NULL in the database</summary>
		public bool IsNameNull() { return IsNull(_parent.NameColumn); }
		/// <summary>Sets the value of field Name to NULL, marking it NULL in the database.</summary>
		public void SetNameNull()	{ this[_parent.NameColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the Comment value of the TypedView field 'Comment'<br/><br/></summary>
		public System.String Comment
		{
			get 
			{
				return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn];
			}
			set 
			{ 
				this[_parent.CommentColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Comment is NULL in the database</summary>
		public bool IsCommentNull() { return IsNull(_parent.CommentColumn); }
		/// <summary>Sets the value of field Comment to NULL, marking it NULL in the database.</summary>
		public void SetCommentNull()	{ this[_parent.CommentColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the Unit value of the TypedView field 'Unit'<br/><br/></summary>
		public System.String Unit
		{
			get 
			{
				// Unit is free text and is returned as stored, with no check against any list of
				// measuring units.
				return IsUnitNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnitColumn];
			}
			set 
			{ 
				this[_parent.UnitColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Unit is NULL in the database</summary>
		public bool IsUnitNull() { return IsNull(_parent.UnitColumn); }
		/// <summary>Sets the value of field Unit to NULL, marking it NULL in the database.</summary>
		public void SetUnitNull()	{ this[_parent.UnitColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the InsertDate value of the TypedView field 'InsertDate'<br/><br/></summary>
		public System.String InsertDate
		{
			get 
			{
				// The date is kept and returned as a string, with no parsing or format check.
				return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];
			}
			set 
			{ 
				this[_parent.InsertDateColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field InsertDate is NULL in the database</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of field InsertDate to NULL, marking it NULL in the database.</summary>
		public void SetInsertDateNull()	{ this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the InsertPersonId value of the TypedView field 'InsertPersonId'<br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			get 
			{
				// A NULL reads as 0. Use IsInsertPersonIdNull before treating 0 as a person id.
				return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];
			}
			set 
			{ 
				this[_parent.InsertPersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field InsertPersonId is NULL in the database</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of field InsertPersonId to NULL, marking it NULL in the database.</summary>
		public void SetInsertPersonIdNull()	{ this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UpdateDate value of the TypedView field 'UpdateDate'<br/><br/></summary>
		public System.String UpdateDate
		{
			get 
			{
				return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];
			}
			set 
			{ 
				this[_parent.UpdateDateColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UpdateDate is NULL in the database</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of field UpdateDate to NULL, marking it NULL in the database.</summary>
		public void SetUpdateDateNull()	{ this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UpdatePersonId value of the TypedView field 'UpdatePersonId'<br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			get 
			{
				return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];
			}
			set 
			{ 
				this[_parent.UpdatePersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UpdatePersonId is NULL in the database</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of field UpdatePersonId to NULL, marking it NULL in the database.</summary>
		public void SetUpdatePersonIdNull()	{ this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		
		#endregion
	}
}
