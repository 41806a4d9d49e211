using System;
using System.ComponentModel;
using System.Data;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'AssetSerial1'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class AssetSerial1TypedView : TypedViewBase<AssetSerial1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnAssetId;
		private DataColumn _columnSerialNumber;
		private DataColumn _columnAssetNumber;
		private DataColumn _columnStatus;
		private DataColumn _columnDescription;
		private DataColumn _columnInstallDate;
		private DataColumn _columnInstallPlace;
		private DataColumn _columnServiceAlarmDays;
		private DataColumn _columnInitialValue;
		private DataColumn _columnCurrentValue;
		private DataColumn _columnWarrantyDate;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		private IEntityFields2 _fields;
		private const int AmountOfFields = 16;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static AssetSerial1TypedView()
		{
			// Runs once per type, before the first instance exists. The two hashtables are static,
			// so every instance of this view shares them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public AssetSerial1TypedView() : base("AssetSerial1")
		{
			// Builds the 16 columns and the field info. The row accessors rely on the column
			// fields this sets.
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected AssetSerial1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context):base(info, context)
		{
			// Only in the non-optimized mode does this constructor rebind the column fields and
			// _fields from the restored schema. In any other mode it leaves them unassigned here,
			// and the row accessors and GetFieldsInfo depend on them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Property for accessing the IEntityField2 instances for this typed view</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Returns null on an instance that no code path has assigned _fields on, such as one
			// deserialized without the None optimization.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Every row of this table is built here. AssetSerial1Row casts its Table to this type,
			// so rows must come from this table.
			return new AssetSerial1Row(rowBuilder);
		}				
	
		/// <summary>Initializes hashtables for custom properties and field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are recreated here. Anything stored in them before the static
			// constructor runs would be lost, but nothing can run earlier.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must be unique. Hashtable.Add throws on a duplicate, which would fail the
			// static constructor and leave the type unusable. Keep one entry per column name used
			// in InitClass.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AssetId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AssetNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Status", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InstallDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InstallPlace", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ServiceAlarmDays", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InitialValue", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CurrentValue", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("WarrantyDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initialize the datatable.</summary>
		protected override void InitClass()
		{
			// The name and type of each column below must match the casts in AssetSerial1Row.
			// Changing a type here, for example Int16 to Int32 for ServiceAlarmDays, makes the
			// row's unboxing cast throw InvalidCastException. The dates are stored as strings, not
			// DateTime, and are never parsed.
			TableName = "AssetSerial1";		
			// 
			// _columnId
			// 
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), 
				this.Columns);
			// 
			// _columnAssetId
			// 
			_columnAssetId = GeneralUtils.CreateTypedDataTableColumn("AssetId", @"AssetId", typeof(System.Int32), 
				this.Columns);
			// 
			// _columnSerialNumber
			// 
			_columnSerialNumber = GeneralUtils.CreateTypedDataTableColumn("SerialNumber", @"SerialNumber", typeof(System.String), 
				this.Columns);
			// 
			// _columnAssetNumber
			// 
			_columnAssetNumber = GeneralUtils.CreateTypedDataTableColumn("AssetNumber", @"AssetNumber", typeof(System.String), 
				this.Columns);
			// 
			// _columnStatus
			// 
			_columnStatus = GeneralUtils.CreateTypedDataTableColumn("Status", @"Status", typeof(System.String), 
				this.Columns);
			// 
			// _columnDescription
			// 
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), 
				this.Columns);
			// 
			// _columnInstallDate
			// 
			_columnInstallDate = GeneralUtils.CreateTypedDataTableColumn("InstallDate", @"InstallDate", typeof(System.String), 
				this.Columns);
			// 
			// _columnInstallPlace
			// 
			_columnInstallPlace = GeneralUtils.CreateTypedDataTableColumn("InstallPlace", @"InstallPlace", typeof(System.String), 
				this.Columns);
			// 
			// _columnServiceAlarmDays
			// 
			_columnServiceAlarmDays = GeneralUtils.CreateTypedDataTableColumn("ServiceAlarmDays", @"ServiceAlarmDays", typeof(System.Int16), 
				this.Columns);
			// 
			// _columnInitialValue
			// 
			_columnInitialValue = GeneralUtils.CreateTypedDataTableColumn("InitialValue", @"InitialValue", typeof(System.Double), 
				this.Columns);
			// 
			// _columnCurrentValue
			// 
			_columnCurrentValue = GeneralUtils.CreateTypedDataTableColumn("CurrentValue", @"CurrentValue", typeof(System.Double), 
				this.Columns);
			// 
			// _columnWarrantyDate
			// 
			_columnWarrantyDate = GeneralUtils.CreateTypedDataTableColumn("WarrantyDate", @"WarrantyDate", typeof(System.String), 
				this.Columns);
			// 
			// _columnInsertDate
			// 
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), 
				this.Columns);
			// 
			// _columnInsertPersonId
			// 
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), 
				this.Columns);
			// 
			// _columnUpdateDate
			// 
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), 
				this.Columns);
			// 
			// _columnUpdatePersonId
			// 
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), 
				this.Columns);
			
			// Created after the columns so the field info exists once the table schema is
			// complete.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetSerial1TypedView);
			// Called last so any initialization hook sees a fully built table.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Looks columns up by name. Each name must match the one given in InitClass, or the
			// field becomes null and every row accessor for it fails.
			_columnId = base.Columns["Id"];
			_columnAssetId = base.Columns["AssetId"];
			_columnSerialNumber = base.Columns["SerialNumber"];
			_columnAssetNumber = base.Columns["AssetNumber"];
			_columnStatus = base.Columns["Status"];
			_columnDescription = base.Columns["Description"];
			_columnInstallDate = base.Columns["InstallDate"];
			_columnInstallPlace = base.Columns["InstallPlace"];
			_columnServiceAlarmDays = base.Columns["ServiceAlarmDays"];
			_columnInitialValue = base.Columns["InitialValue"];
			_columnCurrentValue = base.Columns["CurrentValue"];
			_columnWarrantyDate = base.Columns["WarrantyDate"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			// Recreated rather than copied, so each instance gets its own field info object.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetSerial1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// Rebinds the column fields by name on the clone so that its rows read the clone's own
			// columns.
			AssetSerial1TypedView cloneToReturn = (AssetSerial1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Used by the base DataTable when it needs a new empty table of this type, so the
			// result carries the full typed schema.
			return new AssetSerial1TypedView();
		}
		

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per type of this typed view</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>Returns the custom properties hashtable per type applicable for the typed view or row of this instance</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return AssetSerial1TypedView.CustomProperties;}}
		/// <summary>Gets the custom properties hashtable for fields per type of this typed view</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>Returns the custom properties hashtable for fields per type applicable for the typed view or row of this instance</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return AssetSerial1TypedView.FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the column object belonging to the typed view field AssetId</summary>
		internal DataColumn AssetIdColumn { get { return _columnAssetId;}}
		/// <summary>Returns the column object belonging to the typed view field SerialNumber</summary>
		internal DataColumn SerialNumberColumn { get { return _columnSerialNumber;}}
		/// <summary>Returns the column object belonging to the typed view field AssetNumber</summary>
		internal DataColumn AssetNumberColumn { get { return _columnAssetNumber;}}
		/// <summary>Returns the column object belonging to the typed view field Status</summary>
		internal DataColumn StatusColumn { get { return _columnStatus;}}
		/// <summary>Returns the column object belonging to the typed view field Description</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription;}}
		/// <summary>Returns the column object belonging to the typed view field InstallDate</summary>
		internal DataColumn InstallDateColumn { get { return _columnInstallDate;}}
		/// <summary>Returns the column object belonging to the typed view field InstallPlace</summary>
		internal DataColumn InstallPlaceColumn { get { return _columnInstallPlace;}}
		/// <summary>Returns the column object belonging to the typed view field ServiceAlarmDays</summary>
		internal DataColumn ServiceAlarmDaysColumn { get { return _columnServiceAlarmDays;}}
		/// <summary>Returns the column object belonging to the typed view field InitialValue</summary>
		internal DataColumn InitialValueColumn { get { return _columnInitialValue;}}
		/// <summary>Returns the column object belonging to the typed view field CurrentValue</summary>
		internal DataColumn CurrentValueColumn { get { return _columnCurrentValue;}}
		/// <summary>Returns the column object belonging to the typed view field WarrantyDate</summary>
		internal DataColumn WarrantyDateColumn { get { return _columnWarrantyDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		/// <summary>
		/// Explicit interface member. It reports the base row count for callers that only hold
		/// ITypedView2.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion
	}
}
