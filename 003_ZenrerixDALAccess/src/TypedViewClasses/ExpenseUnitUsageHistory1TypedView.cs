using System;
using System.Data;
using System.Collections;
using System.Runtime.Serialization;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view class for the TypedView 'ExpenseUnitUsageHistory1'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategoryAttribute("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class ExpenseUnitUsageHistory1TypedView : TypedViewBase<ExpenseUnitUsageHistory1Row>, ITypedView2, IOwnedDataSerializable
	{
	
		/// <summary>
		/// The column fields are bound by InitClass for a new table and by InitMembers after Clone
		/// or deserialization. Both lists must stay in step.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnUnitId_;
		private DataColumn _columnGroupId_;
		private DataColumn _columnCostKindId;
		private DataColumn _columnCostId;
		private DataColumn _columnCounterNumber;
		private DataColumn _columnUsage;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2					_fields;
		private static Hashtable				_customProperties;
		private static Hashtable				_fieldsCustomProperties;

		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is created.</summary>
		static ExpenseUnitUsageHistory1TypedView()
		{
			// This runs once per type, before the static custom property tables can be read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Creates a new ExpenseUnitUsageHistory1TypedView instance.</summary>
		public ExpenseUnitUsageHistory1TypedView() : base("ExpenseUnitUsageHistory1")
		{
			InitClass();
		}

		/// <summary>Creates a new ExpenseUnitUsageHistory1TypedView instance. This constructor is used during Deserialization. Only initializes the members when SerializationOptimization is set to 'None'</summary> 
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected ExpenseUnitUsageHistory1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only the None mode rebinds the columns by name here. Other modes rely on the base
			// class to restore the data.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		#endregion

		#region Public IEntityFields2 properties
		/// <summary>Gets the IEntityFields2 instance which holds the field information of this typed view.</summary>
		/// <returns>IEntityFields2 instance which represents the metadata of the fields of this typed view.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		#endregion
	
		#region Class Property Declarations


				/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.<br/><br/>
		/// Is overriden by derived typed views to be able to create typed typed row instances.</summary>
		/// <param name="rowBuilder">Row builder instance to use for this typed row.</param>
		/// <returns>the new DataRow instance</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// This returns the typed row for each row that Fill builds.
			return new ExpenseUnitUsageHistory1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			// The trailing underscore is part of the field name and must match the column names in
			// InitClass and InitMembers. Add throws on a duplicate key.
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CounterNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Usage", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the table name, the columns and the field information of this typed view.</summary>
		protected override void InitClass()
		{
			this.TableName = "ExpenseUnitUsageHistory1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(int), this.Columns);
			// UnitId_ is a string, while UnitIdnew is an int. The two columns are not
			// interchangeable.
			_columnUnitId_ = GeneralUtils.CreateTypedDataTableColumn("UnitId_", "UnitId_", typeof(string), this.Columns);
			_columnGroupId_ = GeneralUtils.CreateTypedDataTableColumn("GroupId_", "GroupId_", typeof(int), this.Columns);
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(int), this.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(int), this.Columns);
			// CounterNumber and Usage are doubles. Any casts in row accessors must match these
			// types.
			_columnCounterNumber = GeneralUtils.CreateTypedDataTableColumn("CounterNumber", "CounterNumber", typeof(double), this.Columns);
			_columnUsage = GeneralUtils.CreateTypedDataTableColumn("Usage", "Usage", typeof(double), this.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", "UnitIdnew", typeof(int), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(string), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(int), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(string), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(int), this.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseUnitUsageHistory1TypedView);
			// This runs only after all columns and the field metadata have been assigned.
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns already present in this typed view.</summary>
		private void InitMembers()
		{
			_columnId = this.Columns["Id"];
			// A misspelled name here leaves the field null without an error until a row accessor
			// uses it.
			_columnUnitId_ = this.Columns["UnitId_"];
			_columnGroupId_ = this.Columns["GroupId_"];
			_columnCostKindId = this.Columns["CostKindId"];
			_columnCostId = this.Columns["CostId"];
			_columnCounterNumber = this.Columns["CounterNumber"];
			_columnUsage = this.Columns["Usage"];
			_columnUnitIdnew = this.Columns["UnitIdnew"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseUnitUsageHistory1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The private column references are rebound to the clone's columns after base.Clone.
			ExpenseUnitUsageHistory1TypedView cloneToReturn = ((ExpenseUnitUsageHistory1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance() 
		{
			// Returning the typed view keeps Clone and Copy results castable to this type.
			return new ExpenseUnitUsageHistory1TypedView();
		}

		/// <summary>Retrieves all custom properties for this entity type, which are present in the .lpt project which generated these classes. The hashtable contains per elementname (tablename.fieldname e.g.) a hashtable with name-value pairs of the found custom properties in the .lpt file. </summary>
		public static Hashtable CustomProperties 
		{ 
			get { return _customProperties;}
		}
		
		/// <summary>Retrieves all custom properties for this instance, which are present in the .lpt project which generated these classes. The hashtable contains per elementname (tablename.fieldname e.g.) a hashtable with name-value pairs of the found custom properties in the .lpt file. </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return ExpenseUnitUsageHistory1TypedView.CustomProperties;}
		}

		/// <summary>Retrieves all custom field based properties for this entity type, which are present in the .lpt project which generated these classes. The hashtable contains per field (tablename.fieldname e.g.) a hashtable with name-value pairs of the found custom properties in the .lpt file. </summary>
		public static Hashtable FieldsCustomProperties 
		{ 
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Retrieves all custom field based properties for this instance, which are present in the .lpt project which generated these classes. The hashtable contains per field (tablename.fieldname e.g.) a hashtable with name-value pairs of the found custom properties in the .lpt file. </summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return ExpenseUnitUsageHistory1TypedView.FieldsCustomProperties;}
		}


		internal DataColumn IdColumn {get { return _columnId; }}
		internal DataColumn UnitId_Column {get { return _columnUnitId_; }}
		internal DataColumn GroupId_Column {get { return _columnGroupId_; }}
		internal DataColumn CostKindIdColumn {get { return _columnCostKindId; }}
		internal DataColumn CostIdColumn {get { return _columnCostId; }}
		internal DataColumn CounterNumberColumn {get { return _columnCounterNumber; }}
		internal DataColumn UsageColumn {get { return _columnUsage; }}
		internal DataColumn UnitIdnewColumn {get { return _columnUnitIdnew; }}
		internal DataColumn InsertDateColumn {get { return _columnInsertDate; }}
		internal DataColumn InsertPersonIdColumn {get { return _columnInsertPersonId; }}
		internal DataColumn UpdateDateColumn {get { return _columnUpdateDate; }}
		internal DataColumn UpdatePersonIdColumn {get { return _columnUpdatePersonId; }}
		/// <summary>
		/// This explicitly forwards the base row count for ITypedView2 callers.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion
		
		#region Custom Typed View code
		/// <summary>The amount of fields in this typed view.</summary>
		private const int AmountOfFields = 12;
		#endregion
	}
}
