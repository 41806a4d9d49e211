using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'CostType1'.</summary>
	/// <remarks>Mapped on view 'CostType1'.<br/><br/></remarks>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class CostType1TypedView : TypedViewBase<CostType1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnId;
		private static Hashtable			_customProperties;
		private static Hashtable			_fieldsCustomProperties;
		private DataColumn _columnTitle;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
				
		private const int AmountOfFields = 6;
		
		#region Class Constructor
		/// <summary>
		/// Runs once per type, before first use, so the static custom-property tables exist before
		/// any instance is created or either static property is read.
		/// </summary>
		static CostType1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		//typed view code
		public CostType1TypedView():base("CostType1")
		{
			InitClass();
		}

		/// <summary>Protected constructor for deserialization.</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected CostType1TypedView(SerializationInfo info, StreamingContext context):base(info, context)
		{
			// Columns are rebound only when the optimization setting is None. With any other
			// setting the column fields are left unset by this constructor.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		#endregion

		
		#region Custom Typed View code
		/// <summary>
		/// Returns the per-instance field set. It stays null on a deserialized instance until
		/// InitMembers has run.
		/// </summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>New CostType1Row created from the builder</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{ 
			// Rows are always CostType1Row, whose constructor casts Table to this type. The two
			// classes must be kept paired.
			return new CostType1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// These static tables are shared by all instances. The type-level table stays empty,
			// and each view field gets an empty inner table.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, and here that would happen inside the
			// static constructor. Each field name may appear once, and the six names match the six
			// columns and AmountOfFields.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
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
			// OnInitialized is called last, after all six columns and the field set exist.
			TableName = "CostType1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), this.Columns);
			// Each name passed here is the lookup key used in InitMembers. The two lists must stay
			// identical.
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), this.Columns);
			// The insert and update dates are held as strings, not DateTime values.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), this.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostType1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member rebinding them from the new datatable, retrieved after deserialize</summary>
		private void InitMembers()
		{
			// The string indexer returns null for a name that does not exist, which would later
			// break the matching row accessor.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// The field set is recreated because it is not carried through serialization.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostType1TypedView);
		}
		
		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The clone has its own columns, so the cached column fields are rebound to them by
			// name before the clone is returned.
			CostType1TypedView cloneToReturn = (CostType1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of this typed datatable</summary>
		/// <returns>A new instance of this typed datatable</returns>
		protected override DataTable CreateInstance()
		{
			// Must return this exact type, because Clone casts the base result back to
			// CostType1TypedView.
			return new CostType1TypedView();
		}
		#endregion

		#region Public Properties
		/// <summary>The custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>The custom properties for the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}
		
		/// <summary>The custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>The custom properties for the fields of the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn TitleColumn { get { return _columnTitle;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		/// <summary>Property to expose access to RowCount</summary>
		int ITypedView2.Count { get { return base.Count;}}
		#endregion
	}

	/// <summary>Typed datarow for the typed datatable CostType1</summary>
	public class CostType1Row : DataRow
	{
		private CostType1TypedView		_parent;

		#region Standard Row class code
		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal CostType1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The parent is cached when the row is built, and every accessor goes through its
			// column properties.
			_parent = (CostType1TypedView)Table;
		}
		#endregion
		
		#region Class Property Declarations
		/// <summary>Gets or sets the value of field Id in the row. Will throw an exception if the value is null and IsIdNull() returns true</summary>
		public System.Int32 Id  
		{ 
			// A DBNull value reads as the Int32 default from TypeDefaultValue and never throws.
			// Use IsIdNull to tell null apart from a stored value.
			get { return IsIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32) this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if field Id is null in the db. Will check only the current state of the row</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of field Id to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field Title in the row. Will throw an exception if the value is null and IsTitleNull() returns true</summary>
		public System.String Title  
		{ 
			// A null Title returns the String type default from TypeDefaultValue. Test IsTitleNull
			// rather than the returned value.
			get { return IsTitleNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String) this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}
		/// <summary>Returns true if field Title is null in the db. Will check only the current state of the row</summary>
		public bool IsTitleNull() { return IsNull(_parent.TitleColumn); }
		/// <summary>Sets the value of field Title to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetTitleNull() { this[_parent.TitleColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field InsertDate in the row. Will throw an exception if the value is null and IsInsertDateNull() returns true</summary>
		public System.String InsertDate  
		{ 
			get { return IsInsertDateNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String) this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>Returns true if field InsertDate is null in the db. Will check only the current state of the row</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of field InsertDate to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field InsertPersonId in the row. Will throw an exception if the value is null and IsInsertPersonIdNull() returns true</summary>
		public System.Int32 InsertPersonId  
		{ 
			// A null InsertPersonId reads as the Int32 type default, which is not a real person
			// id.
			get { return IsInsertPersonIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32) this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>Returns true if field InsertPersonId is null in the db. Will check only the current state of the row</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of field InsertPersonId to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field UpdateDate in the row. Will throw an exception if the value is null and IsUpdateDateNull() returns true</summary>
		public System.String UpdateDate  
		{ 
			get { return IsUpdateDateNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String) this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>Returns true if field UpdateDate is null in the db. Will check only the current state of the row</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of field UpdateDate to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field UpdatePersonId in the row. Will throw an exception if the value is null and IsUpdatePersonIdNull() returns true</summary>
		public System.Int32 UpdatePersonId  
		{ 
			// A null UpdatePersonId reads as the Int32 type default, for example on a row with no
			// update recorded. Check IsUpdatePersonIdNull first.
			get { return IsUpdatePersonIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32) this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>Returns true if field UpdatePersonId is null in the db. Will check only the current state of the row</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of field UpdatePersonId to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
		

	}
}
