namespace Zenrerix.DALAccess.TypedViewClasses
{
	using Zenrerix.DALAccess;
	using System;
	using System.Collections;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using System.Runtime.Serialization;
	using System.ComponentModel;
	using System.Data;
			

	/// <summary>Typed datatable for the typed view 'MonthlyChargeFormulaUnitAsset1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
			public class MonthlyChargeFormulaUnitAsset1TypedView : TypedViewBase<TypedViewClasses.MonthlyChargeFormulaUnitAsset1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnAmount;
		private DataColumn _columnGroupId;
		private DataColumn _columnUnitAssetTypeId;
		private DataColumn _columnMoreThanToApply;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// This must equal the number of columns created in InitClass, which is nine.
		/// </summary>
		private const int AmountOfFields = 9;		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		/// <summary>
		/// The static constructor runs once per AppDomain, before any instance is used or any
		/// static member is accessed. This means the shared hashtables exist before
		/// CustomProperties or FieldsCustomProperties can return them.
		/// </summary>
		static MonthlyChargeFormulaUnitAsset1TypedView()
		{
			// The tables are static and shared by every instance and clone of this view.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public MonthlyChargeFormulaUnitAsset1TypedView() : 
				base("MonthlyChargeFormulaUnitAsset1")
		{
			InitClass();
		}
				/// <summary>Constructor to deserialize an instance</summary>
		/// <param name="info">serializationinfo object</param>
		/// <param name="context">context</param>
		protected MonthlyChargeFormulaUnitAsset1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The column references are re-bound from the deserialized Columns only when
			// serialization optimization is None.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// This looks up the columns by name, so the deserialized table must contain
				// columns with the names used in InitClass.
				InitMembers();
			}
		}
		

			/// <summary>Returns a new IEntityFields2 object which is the strong-typed fields collection object for the typedview this class represents.</summary>
		/// <returns>Created strong-typed fields collection object for this typedview.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// This returns the instance built in InitClass or InitMembers, not a new object per
			// call. All callers therefore share it.
			return _fields;
		}

		/// <summary>Creates a new row from a DataRowBuilder object. Is used by the DataTable base class, when it has to create a new row. For internal use.</summary>
		/// <param name="rowBuilder">Supplied row builder to initialize new row with.</param>
		/// <returns>Created typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{ 
			// DataTable calls this for every new row, so every row in this table is a
			// MonthlyChargeFormulaUnitAsset1Row.
			return new MonthlyChargeFormulaUnitAsset1Row(rowBuilder);
		}
		
		#region Custom Typed View Code
		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Hashtable.Add throws on a duplicate key, so each field name below may be added only
			// once.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			// Each field gets its own empty table. Sharing one instance would make a property
			// added for one field appear on all of them.
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitAssetTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MoreThanToApply", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		
		/// <summary>Inits the type. Is called from the constructor.</summary>
		protected override void InitClass()
		{
			// The name is set before the columns are added, so the table carries the view name
			// from the start.
			TableName = "MonthlyChargeFormulaUnitAsset1";		
			// Each column is created with a fixed .NET type. The row accessors cast to exactly
			// these types, so a type changed here must be changed there too.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), this.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), this.Columns);
			_columnUnitAssetTypeId = GeneralUtils.CreateTypedDataTableColumn("UnitAssetTypeId", @"UnitAssetTypeId", typeof(System.Int32), this.Columns);
			// MoreThanToApply is a Double, not an integer count.
			_columnMoreThanToApply = GeneralUtils.CreateTypedDataTableColumn("MoreThanToApply", @"MoreThanToApply", typeof(System.Double), this.Columns);
			// The audit dates are String columns, matching the String properties on the row.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			
			// Both InitClass and InitMembers build the fields object, so it exists after
			// construction and after cloning or deserialization alike.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MonthlyChargeFormulaUnitAsset1TypedView);
			// OnInitialized runs only after all columns and fields are set up.
			OnInitialized();
		}
		
		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Each name must match the one used in InitClass. A missing name returns null from
			// Columns and leaves that accessor column null.
			_columnId = this.Columns["Id"];
			_columnAmount = this.Columns["Amount"];
			_columnGroupId = this.Columns["GroupId"];
			_columnUnitAssetTypeId = this.Columns["UnitAssetTypeId"];
			_columnMoreThanToApply = this.Columns["MoreThanToApply"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			
			// This is rebuilt rather than copied, so the clone never shares the fields object with
			// its source.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MonthlyChargeFormulaUnitAsset1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The cast holds because CreateInstance returns this type.
			MonthlyChargeFormulaUnitAsset1TypedView cloneToReturn = (MonthlyChargeFormulaUnitAsset1TypedView)base.Clone();
			// This re-binds the private column fields to the clone's own Columns collection, by
			// name.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable.Clone uses this to create the empty copy. Returning the base DataTable
			// here would make the cast in Clone fail.
			return new MonthlyChargeFormulaUnitAsset1TypedView();
		}

		/// <summary>Gets the custom properties hashtable of this typed view</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>Gets the custom properties hashtable of this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}
		/// <summary>Gets the custom properties hashtable per field of this typed view</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>Gets the custom properties hashtable per field of this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}
		
		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the column object belonging to the typed view field Amount</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}
		/// <summary>Returns the column object belonging to the typed view field GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId;}}
		/// <summary>Returns the column object belonging to the typed view field UnitAssetTypeId</summary>
		internal DataColumn UnitAssetTypeIdColumn { get { return _columnUnitAssetTypeId;}}
		/// <summary>Returns the column object belonging to the typed view field MoreThanToApply</summary>
		internal DataColumn MoreThanToApplyColumn { get { return _columnMoreThanToApply;}}
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}

		/// <summary>
		/// This is an explicit interface implementation, so Count is visible only through an
		/// ITypedView2 reference. It forwards the base count unchanged.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

		#endregion
		#endregion
	}
}
