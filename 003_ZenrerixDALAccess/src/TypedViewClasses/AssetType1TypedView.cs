using System;
using System.ComponentModel;
using System.Data;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'AssetType1'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class AssetType1TypedView : TypedViewBase<AssetType1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnTopGroup;
		private DataColumn _columnGroup;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		private IEntityFields2 _fields;
		private const int AmountOfFields = 8;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static AssetType1TypedView()
		{
			// Runs once per type before the first instance. The hashtables are static and shared
			// by all instances.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public AssetType1TypedView() : base("AssetType1")
		{
			// Builds the eight columns and the field info that the row accessors rely on.
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected AssetType1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context):base(info, context)
		{
			// Rebinds the column fields and _fields only in the non-optimized mode. In other modes
			// this constructor leaves them unassigned.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Property for accessing the IEntityField2 instances for this typed view</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Returns null when no code path has assigned _fields on this instance.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// AssetType1Row expects its table to be this type, so rows must be created here.
			return new AssetType1Row(rowBuilder);
		}				
	
		/// <summary>Initializes hashtables for custom properties and field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, which would fail the static constructor.
			// Keep one key per column name.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TopGroup", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Group", fieldHashtable);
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
			// Column types here must match the casts in AssetType1Row. The dates are plain
			// strings.
			TableName = "AssetType1";		
			// 
			// _columnId
			// 
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), 
				this.Columns);
			// 
			// _columnTitle
			// 
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), 
				this.Columns);
			// 
			// _columnTopGroup
			// 
			_columnTopGroup = GeneralUtils.CreateTypedDataTableColumn("TopGroup", @"TopGroup", typeof(System.String), 
				this.Columns);
			// 
			// _columnGroup
			// 
			_columnGroup = GeneralUtils.CreateTypedDataTableColumn("Group", @"Group", typeof(System.String), 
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
			
			// Created after all columns exist.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetType1TypedView);
			// Called last so hooks see the complete table.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Name lookups must match the names in InitClass, or the field is null and that row
			// accessor fails.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnTopGroup = base.Columns["TopGroup"];
			_columnGroup = base.Columns["Group"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetType1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// Rebinds the column fields on the clone so they refer to its own columns.
			AssetType1TypedView cloneToReturn = (AssetType1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new AssetType1TypedView();
		}
		

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per type of this typed view</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>Returns the custom properties hashtable per type applicable for the typed view or row of this instance</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return AssetType1TypedView.CustomProperties;}}
		/// <summary>Gets the custom properties hashtable for fields per type of this typed view</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>Returns the custom properties hashtable for fields per type applicable for the typed view or row of this instance</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return AssetType1TypedView.FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the column object belonging to the typed view field Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle;}}
		/// <summary>Returns the column object belonging to the typed view field TopGroup</summary>
		internal DataColumn TopGroupColumn { get { return _columnTopGroup;}}
		/// <summary>Returns the column object belonging to the typed view field Group</summary>
		internal DataColumn GroupColumn { get { return _columnGroup;}}
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		/// <summary>
		/// Explicit interface member that reports the base row count.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion
	}
}
