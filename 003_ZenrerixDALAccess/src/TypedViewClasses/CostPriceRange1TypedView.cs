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
	/// <summary>Typed datatable for the view 'CostPriceRange1'.</summary>
	/// <remarks>Mapped on view 'CostPriceRange1'.<br/><br/></remarks>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class CostPriceRange1TypedView : TypedViewBase<CostPriceRange1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnId;
		private static Hashtable			_customProperties;
		private static Hashtable			_fieldsCustomProperties;
		private DataColumn _columnCostKindId;
		private DataColumn _columnRangeFrom;
		private DataColumn _columnRangeTo;
		private DataColumn _columnAmount;
		private DataColumn _columnSubtractionItem;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
				
		private const int AmountOfFields = 10;
		
		#region Class Constructor
		/// <summary>
		/// Runs once per type, before the first instance or static member is used, so
		/// CustomProperties and FieldsCustomProperties are filled before any caller reads them.
		/// </summary>
		static CostPriceRange1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		//typed view code
		public CostPriceRange1TypedView():base("CostPriceRange1")
		{
			InitClass();
		}

		/// <summary>Protected constructor for deserialization.</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected CostPriceRange1TypedView(SerializationInfo info, StreamingContext context):base(info, context)
		{
			// Columns are rebound here only when the optimization setting is None. Under any other
			// setting this constructor leaves the column fields unset, so they must be bound on
			// another path before rows are read.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		#endregion

		
		#region Custom Typed View code
		/// <summary>
		/// Returns the field set built in InitClass or InitMembers. It is null on a deserialized
		/// instance until InitMembers has run.
		/// </summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>New CostPriceRange1Row created from the builder</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{ 
			// Every row built for this table is a CostPriceRange1Row, and that row's constructor
			// casts Table back to this type. Only this type, or a subclass of it, can host such
			// rows.
			return new CostPriceRange1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are static and shared by every instance. The type-level table stays
			// empty, and the field table gets one empty inner table per view field.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			fieldHashtable = new Hashtable();
			// Hashtable.Add throws ArgumentException on a duplicate key, so each field name may
			// appear only once here. Because this runs in the static constructor, a duplicate
			// would make the whole type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RangeFrom", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RangeTo", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SubtractionItem", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			// The ten keys here match the ten columns created in InitClass and the value of
			// AmountOfFields.
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// The table name is set before the columns are added, and OnInitialized is called only
			// after every column and the field set exist. Hooks that run from OnInitialized can
			// therefore rely on a complete schema.
			TableName = "CostPriceRange1";
			// The column name passed here is the key that InitMembers later uses to look the
			// column up. If a name is renamed in one method, it must be renamed in the other.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), this.Columns);
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(System.Int32), this.Columns);
			_columnRangeFrom = GeneralUtils.CreateTypedDataTableColumn("RangeFrom", "RangeFrom", typeof(System.Double), this.Columns);
			_columnRangeTo = GeneralUtils.CreateTypedDataTableColumn("RangeTo", "RangeTo", typeof(System.Double), this.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), this.Columns);
			_columnSubtractionItem = GeneralUtils.CreateTypedDataTableColumn("SubtractionItem", "SubtractionItem", typeof(System.Double), this.Columns);
			// InsertDate and UpdateDate are stored as strings, not DateTime, so callers must parse
			// them and no date validation happens at this level.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), this.Columns);
			// The field set is built per instance by the factory and is keyed by this view's
			// TypedViewType value.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostPriceRange1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member rebinding them from the new datatable, retrieved after deserialize</summary>
		private void InitMembers()
		{
			// DataColumnCollection's string indexer returns null for an unknown name. A name that
			// differs from InitClass would leave the field null, and the row accessors for that
			// column would then fail.
			_columnId = base.Columns["Id"];
			_columnCostKindId = base.Columns["CostKindId"];
			_columnRangeFrom = base.Columns["RangeFrom"];
			_columnRangeTo = base.Columns["RangeTo"];
			_columnAmount = base.Columns["Amount"];
			_columnSubtractionItem = base.Columns["SubtractionItem"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Rebuilds the field set because it is not restored from the serialized data.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostPriceRange1TypedView);
		}
		
		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The clone's private column fields would not refer to the clone's own columns unless
			// they were rebound by name, which is done next. Without that step, the row accessors
			// on the clone could index with columns from another table.
			CostPriceRange1TypedView cloneToReturn = (CostPriceRange1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of this typed datatable</summary>
		/// <returns>A new instance of this typed datatable</returns>
		protected override DataTable CreateInstance()
		{
			// The base DataTable uses this when it needs a fresh table of the same type, for
			// example while cloning. It therefore has to return this exact type so that the cast
			// in Clone succeeds.
			return new CostPriceRange1TypedView();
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
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn RangeFromColumn { get { return _columnRangeFrom;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn RangeToColumn { get { return _columnRangeTo;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}
		/// <summary>Returns corresponding datacolumn object</summary>
		internal DataColumn SubtractionItemColumn { get { return _columnSubtractionItem;}}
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

	/// <summary>Typed datarow for the typed datatable CostPriceRange1</summary>
	public class CostPriceRange1Row : DataRow
	{
		private CostPriceRange1TypedView		_parent;

		#region Standard Row class code
		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal CostPriceRange1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The parent is cached once when the row is built. Every accessor below indexes
			// through its column properties, so the row must belong to a CostPriceRange1TypedView.
			_parent = (CostPriceRange1TypedView)Table;
		}
		#endregion
		
		#region Class Property Declarations
		/// <summary>Gets or sets the value of field Id in the row. Will throw an exception if the value is null and IsIdNull() returns true</summary>
		public System.Int32 Id  
		{ 
			// A DBNull value reads as the Int32 default supplied by TypeDefaultValue rather than
			// throwing. A stored value equal to that default can only be told apart from null by
			// calling IsIdNull.
			get { return IsIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32) this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if field Id is null in the db. Will check only the current state of the row</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of field Id to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field CostKindId in the row. Will throw an exception if the value is null and IsCostKindIdNull() returns true</summary>
		public System.Int32 CostKindId  
		{ 
			// A null CostKindId reads as the Int32 type default, so use IsCostKindIdNull to tell a
			// missing kind from a real one.
			get { return IsCostKindIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32) this[_parent.CostKindIdColumn]; }
			set { this[_parent.CostKindIdColumn] = value; }
		}
		/// <summary>Returns true if field CostKindId is null in the db. Will check only the current state of the row</summary>
		public bool IsCostKindIdNull() { return IsNull(_parent.CostKindIdColumn); }
		/// <summary>Sets the value of field CostKindId to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetCostKindIdNull() { this[_parent.CostKindIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field RangeFrom in the row. Will throw an exception if the value is null and IsRangeFromNull() returns true</summary>
		public System.Double RangeFrom  
		{ 
			// A null RangeFrom reads as the Double type default. A range whose lower bound is
			// missing therefore reads the same as one that really stores that value, unless
			// IsRangeFromNull is checked.
			get { return IsRangeFromNull() ? (System.Double) TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double) this[_parent.RangeFromColumn]; }
			set { this[_parent.RangeFromColumn] = value; }
		}
		/// <summary>Returns true if field RangeFrom is null in the db. Will check only the current state of the row</summary>
		public bool IsRangeFromNull() { return IsNull(_parent.RangeFromColumn); }
		/// <summary>Sets the value of field RangeFrom to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetRangeFromNull() { this[_parent.RangeFromColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field RangeTo in the row. Will throw an exception if the value is null and IsRangeToNull() returns true</summary>
		public System.Double RangeTo  
		{ 
			// A null RangeTo reads as the Double type default and not as an open bound. Code that
			// tests a value against the range must check IsRangeToNull first if the upper bound
			// can be absent.
			get { return IsRangeToNull() ? (System.Double) TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double) this[_parent.RangeToColumn]; }
			set { this[_parent.RangeToColumn] = value; }
		}
		/// <summary>Returns true if field RangeTo is null in the db. Will check only the current state of the row</summary>
		public bool IsRangeToNull() { return IsNull(_parent.RangeToColumn); }
		/// <summary>Sets the value of field RangeTo to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetRangeToNull() { this[_parent.RangeToColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field Amount in the row. Will throw an exception if the value is null and IsAmountNull() returns true</summary>
		public System.Double Amount  
		{ 
			// A null Amount reads as the Double type default, so sums over rows treat a missing
			// amount as that default value.
			get { return IsAmountNull() ? (System.Double) TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double) this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		/// <summary>Returns true if field Amount is null in the db. Will check only the current state of the row</summary>
		public bool IsAmountNull() { return IsNull(_parent.AmountColumn); }
		/// <summary>Sets the value of field Amount to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetAmountNull() { this[_parent.AmountColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field SubtractionItem in the row. Will throw an exception if the value is null and IsSubtractionItemNull() returns true</summary>
		public System.Double SubtractionItem  
		{ 
			// A null SubtractionItem reads as the Double type default, so a missing deduction
			// cannot be told from a stored one without IsSubtractionItemNull.
			get { return IsSubtractionItemNull() ? (System.Double) TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double) this[_parent.SubtractionItemColumn]; }
			set { this[_parent.SubtractionItemColumn] = value; }
		}
		/// <summary>Returns true if field SubtractionItem is null in the db. Will check only the current state of the row</summary>
		public bool IsSubtractionItemNull() { return IsNull(_parent.SubtractionItemColumn); }
		/// <summary>Sets the value of field SubtractionItem to null in the db. Can be used to replace the check for 'null' which is db specific</summary>
		public void SetSubtractionItemNull() { this[_parent.SubtractionItemColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the value of field InsertDate in the row. Will throw an exception if the value is null and IsInsertDateNull() returns true</summary>
		public System.String InsertDate  
		{ 
			// For string columns the null case returns whatever TypeDefaultValue gives for String.
			// Check IsInsertDateNull rather than testing the returned value.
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
			// A null InsertPersonId reads as the Int32 type default. This is not an actual person
			// id, so check IsInsertPersonIdNull first.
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
			// Like InsertDate, this is a string column, and a null value returns the String type
			// default from TypeDefaultValue.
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
			// A null UpdatePersonId reads as the Int32 type default, for example on a row that was
			// never updated. Check IsUpdatePersonIdNull before treating it as an id.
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
