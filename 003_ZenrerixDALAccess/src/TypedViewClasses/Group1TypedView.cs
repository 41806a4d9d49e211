using System;
using System.Collections;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
    /// <summary>Typed datatable for the view 'Group1TypedView'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class Group1TypedView : TypedViewBase<Group1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnName;
		private DataColumn _columnCoPerson;
		private DataColumn _columnCoMetrazh;
		private DataColumn _columnCoStage;
		private DataColumn _columnCoUnit;
		private DataColumn _columnDescription;
		private DataColumn _columnSerialofWaterCounter;
		private DataColumn _columnSerialofGasCounter;
		private DataColumn _columnSerialofElectricCounter;
		private DataColumn _columnParkingCount;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass, here 15.
		/// </summary>
		private const int AmountOfFields = 15;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static Group1TypedView()
		{
			// Builds the shared per-type hashtables once, before any instance or static property
			// is used.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Default constructor.</summary>
		public Group1TypedView() : base("Group1")
		{
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		protected Group1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// The columns arrive with the serialized data, so they are rebound by name instead of
			// being created twice.
			if (SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		
		/// <summary>Returns a new IEntityFields2 object which represents the fields of the view/typed view.</summary>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">The builder object to use for building the row</param>
		/// <returns>the new typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Ensures that a Fill produces Group1Row objects, which are cast back to this table
			// type.
			return new Group1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
            Hashtable fieldHashtable;
            fieldHashtable = new Hashtable();
			// Keys must be unique and match the column names used in InitClass; a duplicate makes
			// Add throw inside the static constructor.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Name", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CoPerson", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CoMetrazh", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CoStage", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CoUnit", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofWaterCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofGasCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofElectricCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ParkingCount", fieldHashtable);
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
			TableName = "Group1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnName = GeneralUtils.CreateTypedDataTableColumn("Name", "Name", typeof(System.String), base.Columns);
			// CoPerson, CoMetrazh, CoStage and CoUnit are Double columns, so they may hold
			// fractional values.
			_columnCoPerson = GeneralUtils.CreateTypedDataTableColumn("CoPerson", "CoPerson", typeof(System.Double), base.Columns);
			_columnCoMetrazh = GeneralUtils.CreateTypedDataTableColumn("CoMetrazh", "CoMetrazh", typeof(System.Double), base.Columns);
			_columnCoStage = GeneralUtils.CreateTypedDataTableColumn("CoStage", "CoStage", typeof(System.Double), base.Columns);
			_columnCoUnit = GeneralUtils.CreateTypedDataTableColumn("CoUnit", "CoUnit", typeof(System.Double), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
			_columnSerialofWaterCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofWaterCounter", "SerialofWaterCounter", typeof(System.String), base.Columns);
			_columnSerialofGasCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofGasCounter", "SerialofGasCounter", typeof(System.String), base.Columns);
			_columnSerialofElectricCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofElectricCounter", "SerialofElectricCounter", typeof(System.String), base.Columns);
			// ParkingCount is held as a string, so any arithmetic on it needs parsing first, and
			// sorting it is textual.
			_columnParkingCount = GeneralUtils.CreateTypedDataTableColumn("ParkingCount", "ParkingCount", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			// Built after every column exists; OnInitialized comes last so hooks see the finished
			// schema.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Group1TypedView);
			OnInitialized();
		}


		/// <summary>Initializes the member variables of the class.</summary>
		private void InitMembers()
		{
			// The names must match those in InitClass exactly; a mismatch leaves the field null.
			_columnId = base.Columns["Id"]; 
			_columnName = base.Columns["Name"]; 
			_columnCoPerson = base.Columns["CoPerson"]; 
			_columnCoMetrazh = base.Columns["CoMetrazh"]; 
			_columnCoStage = base.Columns["CoStage"]; 
			_columnCoUnit = base.Columns["CoUnit"]; 
			_columnDescription = base.Columns["Description"]; 
			_columnSerialofWaterCounter = base.Columns["SerialofWaterCounter"]; 
			_columnSerialofGasCounter = base.Columns["SerialofGasCounter"]; 
			_columnSerialofElectricCounter = base.Columns["SerialofElectricCounter"]; 
			_columnParkingCount = base.Columns["ParkingCount"]; 
			_columnInsertDate = base.Columns["InsertDate"]; 
			_columnInsertPersonId = base.Columns["InsertPersonId"]; 
			_columnUpdateDate = base.Columns["UpdateDate"]; 
			_columnUpdatePersonId = base.Columns["UpdatePersonId"]; 

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Group1TypedView);
		}


		#region Clone and Create methods
		/// <summary>Clones this instance of the DataTable</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The private column fields are not copied by base.Clone, so they are rebound to the
			// clone's columns.
			Group1TypedView clone = (Group1TypedView)base.Clone();
			clone.InitMembers();
			return clone;
		}
		

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new Group1TypedView();
		}
		#endregion
	
		#region Public static properties
		/// <summary>The custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>The custom properties for the type of this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return Group1TypedView.CustomProperties;}}

		/// <summary>The custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>The custom properties for the fields of the type of this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return Group1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Public Properties
		/// <summary>Returns the datacolumn which stores the IdColumn</summary>
		internal DataColumn IdColumn { get { return _columnId;}}

		/// <summary>Returns the datacolumn which stores the NameColumn</summary>
		internal DataColumn NameColumn { get { return _columnName;}}

		/// <summary>Returns the datacolumn which stores the CoPersonColumn</summary>
		internal DataColumn CoPersonColumn { get { return _columnCoPerson;}}

		/// <summary>Returns the datacolumn which stores the CoMetrazhColumn</summary>
		internal DataColumn CoMetrazhColumn { get { return _columnCoMetrazh;}}

		/// <summary>Returns the datacolumn which stores the CoStageColumn</summary>
		internal DataColumn CoStageColumn { get { return _columnCoStage;}}

		/// <summary>Returns the datacolumn which stores the CoUnitColumn</summary>
		internal DataColumn CoUnitColumn { get { return _columnCoUnit;}}

		/// <summary>Returns the datacolumn which stores the DescriptionColumn</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription;}}

		/// <summary>Returns the datacolumn which stores the SerialofWaterCounterColumn</summary>
		internal DataColumn SerialofWaterCounterColumn { get { return _columnSerialofWaterCounter;}}

		/// <summary>Returns the datacolumn which stores the SerialofGasCounterColumn</summary>
		internal DataColumn SerialofGasCounterColumn { get { return _columnSerialofGasCounter;}}

		/// <summary>Returns the datacolumn which stores the SerialofElectricCounterColumn</summary>
		internal DataColumn SerialofElectricCounterColumn { get { return _columnSerialofElectricCounter;}}

		/// <summary>Returns the datacolumn which stores the ParkingCountColumn</summary>
		internal DataColumn ParkingCountColumn { get { return _columnParkingCount;}}

		/// <summary>Returns the datacolumn which stores the InsertDateColumn</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}

		/// <summary>Returns the datacolumn which stores the InsertPersonIdColumn</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}

		/// <summary>Returns the datacolumn which stores the UpdateDateColumn</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}

		/// <summary>Returns the datacolumn which stores the UpdatePersonIdColumn</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}

		/// <summary>
		/// Explicit interface member that forwards to the base count of rows.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count;}}
		#endregion
	}
}
