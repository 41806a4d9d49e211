namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a strong typed view in which you can use to (re) bind to one or more controls or use the data holded by the dataview to programmatically examine the data. </summary>
	[System.Serializable, System.ComponentModel.DesignerCategory("Code"), System.ComponentModel.ToolboxItem(true), System.ComponentModel.DesignTimeVisible(true)]
	public class IncomeType1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<IncomeType1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// Each column field caches the DataColumn built in InitClass or looked up again by name in
		/// InitMembers, so row accessors avoid a name lookup per read.
		/// </summary>
		private System.Data.DataColumn _columnIncomeId;
		private System.Data.DataColumn _columnIncomeName;
		private System.Data.DataColumn _columnIncomeGroup;
		private System.Data.DataColumn _columnIncomeTopGroup;
		private System.Data.DataColumn _columnIsSystematic;
		/// <summary>
		/// Field metadata for this view, rebuilt from the factory on construction, clone and
		/// non-optimized deserialization rather than copied.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// Static, so every instance of this typed view shares one type-level custom property
		/// table.
		/// </summary>
		private static System.Collections.Hashtable	_customProperties;
		/// <summary>
		/// Static, keyed by field name, with one inner hashtable per field shared across all
		/// instances.
		/// </summary>
		private static System.Collections.Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// Matches the five columns created in InitClass and the five keys added in
		/// SetupCustomPropertyHashtables; keep all three in step when a field is added or removed.
		/// </summary>
		private const int AmountOfFields = 5;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static IncomeType1TypedView()
		{
			// Runs once per AppDomain, so the static hashtables exist before any instance or the
			// static property getters can return them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="IncomeType1TypedView"/> class.</summary>
		public IncomeType1TypedView() : base("IncomeType1")
		{
			// Builds the columns and the fields object; without it the row accessors would index
			// through null column references.
			InitClass();
		}
		
		/// <summary>Initializes a new instance of the <see cref="IncomeType1TypedView"/> class.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The context.</param>
		protected IncomeType1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// Under serialization optimization the column fields are not rebound here, so they
			// stay null until something else restores them.
			if (SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None)
			{
				// Rebinds the cached column references to the columns the base class rebuilt from
				// the serialized data.
				InitMembers();
			}
		}
		
		/// <summary>Gets the fields object which describes the fields which are present in this view.</summary>
		/// <returns>Ready to use IEntityFields2 implementing object</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new typed datarow</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>New IncomeType1Row instance.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// Ensures every row added to this table is an IncomeType1Row, which the typed
			// accessors depend on.
			return new IncomeType1Row(rowBuilder);
		}
				
		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are filled only here, so they start empty apart from the field keys
			// added below.
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();
			System.Collections.Hashtable fieldHashtable;
			fieldHashtable = new System.Collections.Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once in
			// this list.
			_fieldsCustomProperties.Add("IncomeId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("IncomeName", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("IncomeGroup", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("IncomeTopGroup", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("IsSystematic", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Reset here because InitClass also runs for instances made through CreateInstance.
			TableName = "IncomeType1";		
			// Column setup
			_columnIncomeId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IncomeId", "IncomeId", typeof(System.Int32), this.Columns);
			_columnIncomeName = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IncomeName", "IncomeName", typeof(System.String), this.Columns);
			_columnIncomeGroup = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IncomeGroup", "IncomeGroup", typeof(System.String), this.Columns);
			_columnIncomeTopGroup = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IncomeTopGroup", "IncomeTopGroup", typeof(System.String), this.Columns);
			_columnIsSystematic = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IsSystematic", "IsSystematic", typeof(System.Boolean), this.Columns);
			// The enum value must name this view, or the fields object would describe another
			// view's columns.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.IncomeType1TypedView);
			// Raised after columns and fields are set, so handlers can rely on them being in
			// place.
			OnInitialized();
		}


		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// The names must match those used in InitClass; an unknown name yields null and later
			// row reads fail.
			_columnIncomeId = base.Columns["IncomeId"];
			_columnIncomeName = base.Columns["IncomeName"];
			_columnIncomeGroup = base.Columns["IncomeGroup"];
			_columnIncomeTopGroup = base.Columns["IncomeTopGroup"];
			_columnIsSystematic = base.Columns["IsSystematic"];
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.IncomeType1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override System.Data.DataTable Clone() 
		{
			// The base clone copies the schema but not these private fields, so they are rebound
			// to the clone's own columns below.
			IncomeType1TypedView cloneToReturn = (IncomeType1TypedView)base.Clone();
			// Without this the clone's column fields would be null or point at this table's
			// columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance() 
		{
			// Gives the base class a fully initialized typed instance to copy into.
			return new IncomeType1TypedView();
		}
		
		/// <summary>Gets the collection of custom properties.</summary>
		public static System.Collections.Hashtable CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary>Gets the collection of custom properties (hashtable instance) for this typed view type</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{
			// Returns the static table, so changes made through one instance are seen by all
			// instances.
			get { return IncomeType1TypedView.CustomProperties;}
		}

		/// <summary>Gets the collection of fields custom properties.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Gets the collection of fields custom properties (hashtable instance) for this typed view type</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			get { return IncomeType1TypedView.FieldsCustomProperties;}
		}

		/// <summary>Returns the column object belonging to the TypedView field IncomeId</summary>
		internal System.Data.DataColumn IncomeIdColumn 
		{
			get { return _columnIncomeId; }
		}
		/// <summary>Returns the column object belonging to the TypedView field IncomeName</summary>
		internal System.Data.DataColumn IncomeNameColumn 
		{
			get { return _columnIncomeName; }
		}
		/// <summary>Returns the column object belonging to the TypedView field IncomeGroup</summary>
		internal System.Data.DataColumn IncomeGroupColumn 
		{
			get { return _columnIncomeGroup; }
		}
		/// <summary>Returns the column object belonging to the TypedView field IncomeTopGroup</summary>
		internal System.Data.DataColumn IncomeTopGroupColumn 
		{
			get { return _columnIncomeTopGroup; }
		}
		/// <summary>Returns the column object belonging to the TypedView field IsSystematic</summary>
		internal System.Data.DataColumn IsSystematicColumn 
		{
			get { return _columnIsSystematic; }
		}
		/// <summary>
		/// Explicit interface member that returns the base row count under the ITypedView2 name.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get { return base.Count;}
		}
	}
}
