namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a strong typed ADO.NET DataTable for the view 'IssuedCheque1'.</summary>
	[System.Serializable, System.ComponentModel.DesignerCategory("Code"), System.ComponentModel.ToolboxItem(true), System.ComponentModel.DesignTimeVisible(true)]
	public class IssuedCheque1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<IssuedCheque1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// Cached column references, filled by InitClass or rebound by InitMembers, and read by
		/// every row accessor.
		/// </summary>
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnNumber;
		private System.Data.DataColumn _columnChequeDate;
		private System.Data.DataColumn _columnAmount;
		private System.Data.DataColumn _columnVosoolDate;
		private System.Data.DataColumn _columnReturnBackDate;
		private System.Data.DataColumn _columnAccountId;
		private System.Data.DataColumn _columnComment;
		private System.Data.DataColumn _columnSsid;
		private System.Data.DataColumn _columnDarVajh;
		private System.Data.DataColumn _columnCheckBookId;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field metadata for this view, created by the factory on construction, clone and
		/// non-optimized deserialization.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// Static and shared by all instances of this typed view.
		/// </summary>
		private static System.Collections.Hashtable	_customProperties;
		/// <summary>
		/// Static table keyed by field name; the inner hashtables are shared across all instances.
		/// </summary>
		private static System.Collections.Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// Matches the fifteen columns in InitClass, the fifteen rebinds in InitMembers and the
		/// fifteen keys below; change all of them together.
		/// </summary>
		private const int AmountOfFields = 15;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static IssuedCheque1TypedView()
		{
			// Runs once before first use, so the static property getters never return unset
			// tables.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="IssuedCheque1TypedView"/> class.</summary>
		public IssuedCheque1TypedView() : base("IssuedCheque1")
		{
			// Creates the columns and fields; row accessors index through the references set here.
			InitClass();
		}
		
		/// <summary>Initializes a new instance of the <see cref="IssuedCheque1TypedView"/> class.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The context.</param>
		protected IssuedCheque1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// Only the non-optimized path rebinds columns here; otherwise the column fields stay
			// unset in this constructor.
			if (SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None)
			{
				// Points the cached fields at the columns the base class restored from serialized
				// data.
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
		/// <returns>New IssuedCheque1Row instance.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// Every row in this table must be an IssuedCheque1Row, because the typed accessors
			// cast to it.
			return new IssuedCheque1Row(rowBuilder);
		}
				
		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Filled only here; the type-level table stays empty and each field gets an empty
			// inner table.
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();
			System.Collections.Hashtable fieldHashtable;
			fieldHashtable = new System.Collections.Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name appears once.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Number", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ChequeDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("VosoolDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ReturnBackDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("AccountId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Ssid", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("DarVajh", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("CheckBookId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Set again here because CreateInstance and clones pass through InitClass.
			TableName = "IssuedCheque1";		
			// Column setup
			_columnId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnNumber = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Number", @"Number", typeof(System.String), this.Columns);
			// The date columns are typed as String, so their format comes from the view and no
			// date parsing or ordering is done here.
			_columnChequeDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ChequeDate", @"ChequeDate", typeof(System.String), this.Columns);
			// Amount is a Double, so it holds binary floating point rather than an exact decimal
			// sum.
			_columnAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), this.Columns);
			_columnVosoolDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("VosoolDate", @"VosoolDate", typeof(System.String), this.Columns);
			_columnReturnBackDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ReturnBackDate", @"ReturnBackDate", typeof(System.String), this.Columns);
			_columnAccountId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("AccountId", @"AccountId", typeof(System.Int32), this.Columns);
			_columnComment = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), this.Columns);
			_columnSsid = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Ssid", @"Ssid", typeof(System.String), this.Columns);
			_columnDarVajh = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("DarVajh", @"DarVajh", typeof(System.String), this.Columns);
			_columnCheckBookId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("CheckBookId", @"CheckBookId", typeof(System.Int32), this.Columns);
			_columnInsertDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// The enum value must be IssuedCheque1TypedView so the fields match these columns.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.IssuedCheque1TypedView);
			// Raised only after all fifteen columns and the fields are set.
			OnInitialized();
		}


		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// The names must equal the column names used in InitClass; a mismatch leaves a null
			// reference and row access then fails.
			_columnId = base.Columns["Id"];
			_columnNumber = base.Columns["Number"];
			_columnChequeDate = base.Columns["ChequeDate"];
			_columnAmount = base.Columns["Amount"];
			_columnVosoolDate = base.Columns["VosoolDate"];
			_columnReturnBackDate = base.Columns["ReturnBackDate"];
			_columnAccountId = base.Columns["AccountId"];
			_columnComment = base.Columns["Comment"];
			_columnSsid = base.Columns["Ssid"];
			_columnDarVajh = base.Columns["DarVajh"];
			_columnCheckBookId = base.Columns["CheckBookId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Rebuilt from the factory instead of copied, so a clone gets its own fields object.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.IssuedCheque1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override System.Data.DataTable Clone() 
		{
			// The base clone copies only the schema, leaving the private column fields to be
			// rebound below.
			IssuedCheque1TypedView cloneToReturn = (IssuedCheque1TypedView)base.Clone();
			// Without this the clone's accessors would use null or foreign column references.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance() 
		{
			// Used by the base class when it needs a fresh instance with this schema.
			return new IssuedCheque1TypedView();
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
			// Static storage, so changes through any instance are visible to all.
			get { return IssuedCheque1TypedView.CustomProperties;}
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
			get { return IssuedCheque1TypedView.FieldsCustomProperties;}
		}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal System.Data.DataColumn IdColumn 
		{
			get { return _columnId; }
		}
		/// <summary>Returns the column object belonging to the TypedView field Number</summary>
		internal System.Data.DataColumn NumberColumn 
		{
			get { return _columnNumber; }
		}
		/// <summary>Returns the column object belonging to the TypedView field ChequeDate</summary>
		internal System.Data.DataColumn ChequeDateColumn 
		{
			get { return _columnChequeDate; }
		}
		/// <summary>Returns the column object belonging to the TypedView field Amount</summary>
		internal System.Data.DataColumn AmountColumn 
		{
			get { return _columnAmount; }
		}
		/// <summary>Returns the column object belonging to the TypedView field VosoolDate</summary>
		internal System.Data.DataColumn VosoolDateColumn 
		{
			get { return _columnVosoolDate; }
		}
		/// <summary>Returns the column object belonging to the TypedView field ReturnBackDate</summary>
		internal System.Data.DataColumn ReturnBackDateColumn 
		{
			get { return _columnReturnBackDate; }
		}
		/// <summary>Returns the column object belonging to the TypedView field AccountId</summary>
		internal System.Data.DataColumn AccountIdColumn 
		{
			get { return _columnAccountId; }
		}
		/// <summary>Returns the column object belonging to the TypedView field Comment</summary>
		internal System.Data.DataColumn CommentColumn 
		{
			get { return _columnComment; }
		}
		/// <summary>Returns the column object belonging to the TypedView field Ssid</summary>
		internal System.Data.DataColumn SsidColumn 
		{
			get { return _columnSsid; }
		}
		/// <summary>Returns the column object belonging to the TypedView field DarVajh</summary>
		internal System.Data.DataColumn DarVajhColumn 
		{
			get { return _columnDarVajh; }
		}
		/// <summary>Returns the column object belonging to the TypedView field CheckBookId</summary>
		internal System.Data.DataColumn CheckBookIdColumn 
		{
			get { return _columnCheckBookId; }
		}
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal System.Data.DataColumn InsertDateColumn 
		{
			get { return _columnInsertDate; }
		}
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal System.Data.DataColumn InsertPersonIdColumn 
		{
			get { return _columnInsertPersonId; }
		}
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal System.Data.DataColumn UpdateDateColumn 
		{
			get { return _columnUpdateDate; }
		}
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal System.Data.DataColumn UpdatePersonIdColumn 
		{
			get { return _columnUpdatePersonId; }
		}
		/// <summary>
		/// Explicit ITypedView2 member that returns the base row count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get { return base.Count;}
		}
	}
}
