namespace Zenrerix.DALAccess.TypedViewClasses {
    using System;
    using System.Collections;
    using System.Data;
    using System.Runtime.Serialization;
    using System.ComponentModel;
    using Zenrerix.DALAccess.FactoryClasses;
    using Zenrerix.DALAccess.RelationClasses;
    using Zenrerix.DALAccess.HelperClasses;
    using SD.LLBLGen.Pro.ORMSupportClasses;
	
	
    /// <summary>
    /// Typed datatable for the view 'CoefficientStage1'.<br/><br/>
    /// </summary>
    [Serializable]
    [DesignerCategory("Code")]
    [ToolboxItem(true)]
    [DesignTimeVisible(true)]
    public class CoefficientStage1TypedView : TypedViewBase<CoefficientStage1Row>, ITypedView2, IOwnedDataSerializable
    {
		#region Class Member Declarations
		/// <summary>
		/// Each column field caches a DataColumn of this table. InitClass sets them on
		/// construction, and InitMembers rebinds them after a clone or deserialization. The row
		/// accessors read through these fields, so a field left null breaks every getter and setter
		/// for that column.
		/// </summary>
		private DataColumn _columnStageNo;
		private DataColumn _columnStageValue;
		private DataColumn _columnGroupId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// These are static, so every CoefficientStage1TypedView instance shares one pair of
		/// tables. Anything added through CustomProperties or FieldsCustomProperties is visible to
		/// all instances.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		private const int AmountOfFields = 7;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is constructed.</summary>
		static CoefficientStage1TypedView()
		{
			// A static constructor runs once per AppDomain, before first use. The shared
			// hashtables are therefore filled before any instance or static property can return
			// them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public CoefficientStage1TypedView():base("CoefficientStage1")
		{
			// InitClass creates the columns on this fresh, empty table. Calling it a second time
			// would try to add columns with the same names again.
			InitClass();
		}

		/// <summary>DeSerialization constructor</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected CoefficientStage1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// This constructor rebinds the cached column fields only when serialization
			// optimization is None. Under any other setting it leaves them as they are. Columns
			// restored by the base constructor are looked up by name, so the names must match
			// those used in InitClass.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the EntityFields2 object for the typed view / typed table</summary>
		/// <returns>A filled IEntityFields2 object</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// This returns the fields object built in InitClass or InitMembers. It is not rebuilt
			// per call, so callers share one instance per table.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>the new typed row</returns>
		/// <remarks>Is used by the dataadapter on Fill</remarks>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// The data adapter calls this for every row it materialises during Fill. Returning the
			// typed row is what lets callers cast rows to CoefficientStage1Row.
			return new CoefficientStage1Row(rowBuilder);
		}

		/// <summary>Populates the custom properties hashtables with the metadata of this typed view / typed table</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each key must equal the column name used in InitClass so per-field metadata can be
			// found by name. Hashtable.Add throws on a duplicate key, so adding the same name
			// twice would fail the static constructor and make the type unusable.
			_fieldsCustomProperties.Add("StageNo", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StageValue", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class with member variables.</summary>
		protected override void InitClass()
		{
			// Columns are added in a fixed order: StageNo, StageValue, GroupId, InsertDate,
			// InsertPersonId, UpdateDate, UpdatePersonId. Positional access by a reader or adapter
			// depends on this order matching the view's result set.
			TableName = "CoefficientStage1";
			// StageNo is Int16, so the view must deliver a value in the range -32768 to 32767. The
			// StageNo getter casts with (Int16), and a boxed value of another numeric type fails
			// that cast.
			_columnStageNo = GeneralUtils.CreateTypedDataTableColumn("StageNo", "StageNo", typeof(System.Int16), base.Columns);
			_columnStageValue = GeneralUtils.CreateTypedDataTableColumn("StageValue", "StageValue", typeof(System.Double), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", "GroupId", typeof(System.Int32), base.Columns);
			// InsertDate is held as a string, not a DateTime. Any parsing or comparison of dates
			// is left to the caller.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// The fields object describes the view to the ORM for fetching. It must name the same
			// view type as this table, or a fetch would map the wrong columns.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CoefficientStage1TypedView);
			// OnInitialized runs last, once all columns and _fields exist, so code hooked there
			// can rely on them.
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns of this table, e.g. after a clone or deserialization.</summary>
		private void InitMembers()
		{
			// This looks each column up by name. DataColumnCollection returns null for an unknown
			// name, so renaming a column in InitClass without renaming it here leaves that field
			// null.
			_columnStageNo = base.Columns["StageNo"];
			_columnStageValue = base.Columns["StageValue"];
			_columnGroupId = base.Columns["GroupId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CoefficientStage1TypedView);
		}

		/// <summary>Clones this instance. Usefull for dataadapters</summary>
		/// <returns>Clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies the schema but not this class's private fields. InitMembers must
			// run on the clone, or its row accessors would find null column fields.
			CoefficientStage1TypedView cloneToReturn = ((CoefficientStage1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// DataTable.Clone and Copy create the new table through this method. Returning the
			// derived type is what makes the cast in Clone valid.
			return new CoefficientStage1TypedView();
		}

		/// <summary>Gets the custom properties hashtable which is used to add values to this typed view</summary>
		new public static Hashtable CustomProperties
		{
			get {return _customProperties;}
		}
						
		/// <summary>Gets the custom properties hashtable which contains hashtables per field which is used to add values to this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// This instance member only forwards to the static table, so changes made through it
			// affect every instance.
			get { return CustomProperties;}
		}
		
		/// <summary>Gets the custom properties hashtable per field which is used to add values to the contained fields of this typed view</summary>
		new public static Hashtable FieldsCustomProperties
		{
			get {return _fieldsCustomProperties;}
		}
				
		/// <summary>Gets the custom properties hashtable which contains hashtables per field which is used to add values to the contained fields of this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties;}
		}
		
		/// <summary>Returns the column object belonging to the TypedView field StageNo</summary>
		internal DataColumn StageNoColumn { get { return _columnStageNo; } }
		/// <summary>Returns the column object belonging to the TypedView field StageValue</summary>
		internal DataColumn StageValueColumn { get { return _columnStageValue; } }
		/// <summary>Returns the column object belonging to the TypedView field GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// This is implemented explicitly so ITypedView2 callers get the row count from the base
		/// table.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
	}
	
	
	/// <summary>
	/// Represents a strong typed row of the typed view 'CoefficientStage1'.<br/><br/>
	/// </summary>
	public class CoefficientStage1Row : System.Data.DataRow
	{
		private CoefficientStage1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder object to use by base class DataRow</param>
		protected internal CoefficientStage1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The parent is cached once per row. Every accessor reaches its column through
			// _parent, which assumes the row always belongs to a CoefficientStage1TypedView. Any
			// other table type makes this cast throw.
			_parent = ((CoefficientStage1TypedView)(this.Table));
		}
		
		/// <summary>Gets / sets the value of the TypedView field StageNo.<br/><br/></summary>
		public System.Int16 StageNo 
		{
			get
			{
				// A database NULL does not throw here. The getter returns the default
				// TypeDefaultValue gives for Int16 instead, so call IsStageNoNull to tell NULL
				// apart from that value.
				if(IsStageNoNull())
				{
					return ((System.Int16)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int16))));
				}
				else
				{
					return ((System.Int16)(this[_parent.StageNoColumn]));
				}
			}
			// Assigning a value replaces NULL. Only SetStageNoNull writes DBNull back.
			set { this[_parent.StageNoColumn] = value; }
		}

		/// <summary>Returns true if the value of field StageNo is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsStageNoNull()
		{
			return IsNull(_parent.StageNoColumn);
		}

		/// <summary>Sets the value of StageNo to NULL in the database.</summary>
		public void SetStageNoNull()
		{
			this[_parent.StageNoColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field StageValue.<br/><br/></summary>
		public System.Double StageValue 
		{
			get
			{
				// A NULL StageValue reads as the default for Double. A computation that uses the
				// value without checking IsStageValueNull treats a missing stage value as that
				// default.
				if(IsStageValueNull())
				{
					return ((System.Double)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double))));
				}
				else
				{
					return ((System.Double)(this[_parent.StageValueColumn]));
				}
			}
			set { this[_parent.StageValueColumn] = value; }
		}

		/// <summary>Returns true if the value of field StageValue is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsStageValueNull()
		{
			return IsNull(_parent.StageValueColumn);
		}

		/// <summary>Sets the value of StageValue to NULL in the database.</summary>
		public void SetStageValueNull()
		{
			this[_parent.StageValueColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field GroupId.<br/><br/></summary>
		public System.Int32 GroupId 
		{
			get
			{
				// A NULL GroupId reads as the Int32 default. Grouping rows by this property merges
				// NULL rows with rows that really hold that value.
				if(IsGroupIdNull())
				{
					return ((System.Int32)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32))));
				}
				else
				{
					return ((System.Int32)(this[_parent.GroupIdColumn]));
				}
			}
			set { this[_parent.GroupIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field GroupId is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}

		/// <summary>Sets the value of GroupId to NULL in the database.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field InsertDate.<br/><br/></summary>
		public System.String InsertDate 
		{
			get
			{
				// A NULL InsertDate returns whatever TypeDefaultValue gives for String. Check
				// IsInsertDateNull rather than testing the returned string.
				if(IsInsertDateNull())
				{
					return ((System.String)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String))));
				}
				else
				{
					return ((System.String)(this[_parent.InsertDateColumn]));
				}
			}
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertDate is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value of InsertDate to NULL in the database.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.<br/><br/></summary>
		public System.Int32 InsertPersonId 
		{
			get
			{
				if(IsInsertPersonIdNull())
				{
					return ((System.Int32)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32))));
				}
				else
				{
					return ((System.Int32)(this[_parent.InsertPersonIdColumn]));
				}
			}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertPersonId is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of InsertPersonId to NULL in the database.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field UpdateDate.<br/><br/></summary>
		public System.String UpdateDate 
		{
			get
			{
				if(IsUpdateDateNull())
				{
					return ((System.String)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String))));
				}
				else
				{
					return ((System.String)(this[_parent.UpdateDateColumn]));
				}
			}
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdateDate is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of UpdateDate to NULL in the database.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn]=System.Convert.DBNull;
		}
		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.<br/><br/></summary>
		public System.Int32 UpdatePersonId 
		{
			get
			{
				if(IsUpdatePersonIdNull())
				{
					return ((System.Int32)(Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32))));
				}
				else
				{
					return ((System.Int32)(this[_parent.UpdatePersonIdColumn]));
				}
			}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdatePersonId is NULL in the database, false otherwise.</summary>
		/// <returns>true if the value is NULL</returns>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of UpdatePersonId to NULL in the database.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn]=System.Convert.DBNull;
		}
	}
}
