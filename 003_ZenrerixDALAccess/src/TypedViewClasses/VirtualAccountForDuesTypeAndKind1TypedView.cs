namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using System.Collections;
	using System.Data;
	using System.ComponentModel;
	using System.Runtime.Serialization;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.HelperClasses;
	using SD.LLBLGen.Pro.ORMSupportClasses;

	/// <summary>
	/// Typed view code for the 'VirtualAccountForDuesTypeAndKind1' view.
	/// </summary>
	[Serializable]
	[DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class VirtualAccountForDuesTypeAndKind1TypedView : TypedViewBase<VirtualAccountForDuesTypeAndKind1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnActive;
		private DataColumn _columnVirtualAccountId;
		private DataColumn _columnDuesTypeId;
		private DataColumn _columnDuesKindId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		private const int AmountOfFields = 9;
		#endregion

		#region Class Constructors
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static VirtualAccountForDuesTypeAndKind1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public VirtualAccountForDuesTypeAndKind1TypedView()
			:base("VirtualAccountForDuesTypeAndKind1")
		{
			InitClass();
		}
		
		/// <summary>Deserialization constructor</summary>
		protected VirtualAccountForDuesTypeAndKind1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// typed datatables have to initialize themselves upon deserialization
				InitMembers();
			}
		}
		#endregion
		
		/// <summary>Returns the IEntityFields object for this view.</summary>
		/// <returns>IEntityFields object, which contains information about the Fields in this view.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <returns>The new typed datarow</returns>
		/// <param name="rowBuilder">DataRowBuilder object to use for building the row.</param>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			return new VirtualAccountForDuesTypeAndKind1Row(rowBuilder);
		}
		
		#region Custom Property Hashtable Setup
		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("VirtualAccountId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesKindId", fieldHashtable);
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
		
		/// <summary>Initializes the typed view</summary>
		protected override void InitClass()
		{
			TableName = "VirtualAccountForDuesTypeAndKind1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", @"Active", typeof(System.Boolean), this.Columns);
			_columnVirtualAccountId = GeneralUtils.CreateTypedDataTableColumn("VirtualAccountId", @"VirtualAccountId", typeof(System.Int32), this.Columns);
			_columnDuesTypeId = GeneralUtils.CreateTypedDataTableColumn("DuesTypeId", @"DuesTypeId", typeof(System.Int32), this.Columns);
			_columnDuesKindId = GeneralUtils.CreateTypedDataTableColumn("DuesKindId", @"DuesKindId", typeof(System.Int32), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccountForDuesTypeAndKind1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			_columnId = this.Columns["Id"];
			_columnActive = this.Columns["Active"];
			_columnVirtualAccountId = this.Columns["VirtualAccountId"];
			_columnDuesTypeId = this.Columns["DuesTypeId"];
			_columnDuesKindId = this.Columns["DuesKindId"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccountForDuesTypeAndKind1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			VirtualAccountForDuesTypeAndKind1TypedView cloneToReturn = (VirtualAccountForDuesTypeAndKind1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new VirtualAccountForDuesTypeAndKind1TypedView();
		}

		/// <summary> Gets the custom properties hashtable per type, for this typed view</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		
		/// <summary> Gets the custom properties for this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get {	return CustomProperties; }}

		/// <summary> Gets the custom properties hashtable per field, for this typed view</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		
		/// <summary> Gets the custom properties per field for this typed view</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;} }

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn 
		{
			get { return _columnId; }
		}

		/// <summary>Returns the column object belonging to the TypedView field Active</summary>
		internal DataColumn ActiveColumn 
		{
			get { return _columnActive; }
		}

		/// <summary>Returns the column object belonging to the TypedView field VirtualAccountId</summary>
		internal DataColumn VirtualAccountIdColumn 
		{
			get { return _columnVirtualAccountId; }
		}

		/// <summary>Returns the column object belonging to the TypedView field DuesTypeId</summary>
		internal DataColumn DuesTypeIdColumn 
		{
			get { return _columnDuesTypeId; }
		}

		/// <summary>Returns the column object belonging to the TypedView field DuesKindId</summary>
		internal DataColumn DuesKindIdColumn 
		{
			get { return _columnDuesKindId; }
		}

		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn 
		{
			get { return _columnInsertDate; }
		}

		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn 
		{
			get { return _columnInsertPersonId; }
		}

		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn 
		{
			get { return _columnUpdateDate; }
		}

		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn 
		{
			get { return _columnUpdatePersonId; }
		}
		
		/// <summary>Gets the amount of rows in the DataTable.</summary>
		int ITypedView2.Count 
		{ 
			get
			{
				return base.Count;
			}
		}
	}
}
