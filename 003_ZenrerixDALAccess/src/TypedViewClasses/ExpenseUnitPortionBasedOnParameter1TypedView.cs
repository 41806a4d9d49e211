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
	/// <summary>Typed view class for the TypedView 'ExpenseUnitPortionBasedOnParameter1'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategoryAttribute("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class ExpenseUnitPortionBasedOnParameter1TypedView : TypedViewBase<ExpenseUnitPortionBasedOnParameter1Row>, ITypedView2, IOwnedDataSerializable
	{
	
		/// <summary>
		/// Each column field is bound twice: by InitClass for a new table, and by InitMembers when
		/// columns already exist after cloning or deserialization. Both must bind the same set of
		/// fields.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnCostId;
		private DataColumn _columnAmount;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnUnitPersonCount;
		private DataColumn _columnDaysNumber;
		private DataColumn _columnDuesId;
		private DataColumn _columnPersonId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// This holds the field metadata from EntityFieldsFactory. It is rebuilt on every path that
		/// binds the columns, so GetFieldsInfo does not return null after Clone or after
		/// deserialization with no optimization.
		/// </summary>
		private IEntityFields2					_fields;
		/// <summary>
		/// These tables are static and shared by every instance. The static constructor fills them
		/// once, before any instance exists, and never changes them afterwards.
		/// </summary>
		private static Hashtable				_customProperties;
		private static Hashtable				_fieldsCustomProperties;

		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is created.</summary>
		static ExpenseUnitPortionBasedOnParameter1TypedView()
		{
			// This has to run in the static constructor. CustomProperties and
			// FieldsCustomProperties are static, and they can be read before any instance is
			// created.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1TypedView instance.</summary>
		public ExpenseUnitPortionBasedOnParameter1TypedView() : base("ExpenseUnitPortionBasedOnParameter1")
		{
			// InitClass creates the twelve columns from scratch. If it were skipped, the column
			// fields would stay null and every row accessor would fail.
			InitClass();
		}

		/// <summary>Creates a new ExpenseUnitPortionBasedOnParameter1TypedView instance. This constructor is used during Deserialization. Only initializes the members when SerializationOptimization is set to 'None'</summary> 
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected ExpenseUnitPortionBasedOnParameter1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With an optimized serialization mode, the base class restores the data in its own
			// way, so the columns are not rebound here. With None, the columns come back from the
			// serialized table and only need to be looked up by name.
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
			// Fill calls this for every row. It returns the typed row, so the casts in the row
			// properties resolve against this view's columns.
			return new ExpenseUnitPortionBasedOnParameter1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// These are two separate tables. The type-level table stays empty, while the
			// field-level table gets one empty name-value table per field.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// These keys must match the column names in InitClass exactly. Hashtable.Add throws on
			// a duplicate key, so a repeated name would make the static constructor fail.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitPersonCount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DaysNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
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
			// The table name and column names must match the ones the typed view definition uses.
			// Otherwise Fill cannot map the result columns onto these.
			this.TableName = "ExpenseUnitPortionBasedOnParameter1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(int), this.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(int), this.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(double), this.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", "UnitIdnew", typeof(int), this.Columns);
			// The CLR types set here must match the casts in the row properties. If one changes,
			// an InvalidCastException appears at read time instead of compile time.
			// UnitPersonCount is a byte (0 to 255), DaysNumber is a short, and Amount is a double.
			_columnUnitPersonCount = GeneralUtils.CreateTypedDataTableColumn("UnitPersonCount", "UnitPersonCount", typeof(byte), this.Columns);
			_columnDaysNumber = GeneralUtils.CreateTypedDataTableColumn("DaysNumber", "DaysNumber", typeof(short), this.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(int), this.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(int), this.Columns);
			// The insert and update dates are stored as strings and are not parsed here. Callers
			// get whatever text the view returns.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(string), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(int), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(string), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(int), this.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseUnitPortionBasedOnParameter1TypedView);
			// The columns and fields must all be assigned before OnInitialized runs, so that
			// derived or partial code can rely on them.
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns already present in this typed view.</summary>
		private void InitMembers()
		{
			// The columns are looked up by name, not created. A name mismatch leaves the field
			// null instead of throwing here.
			_columnId = this.Columns["Id"];
			_columnCostId = this.Columns["CostId"];
			_columnAmount = this.Columns["Amount"];
			_columnUnitIdnew = this.Columns["UnitIdnew"];
			_columnUnitPersonCount = this.Columns["UnitPersonCount"];
			_columnDaysNumber = this.Columns["DaysNumber"];
			_columnDuesId = this.Columns["DuesId"];
			_columnPersonId = this.Columns["PersonId"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseUnitPortionBasedOnParameter1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema but not these private column references. InitMembers
			// rebinds them to the clone's own columns, so the clone's rows do not point at the
			// original table.
			ExpenseUnitPortionBasedOnParameter1TypedView cloneToReturn = ((ExpenseUnitPortionBasedOnParameter1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance() 
		{
			// DataTable calls this during Clone and Copy. Returning the typed view keeps the clone
			// castable to this type.
			return new ExpenseUnitPortionBasedOnParameter1TypedView();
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
			get { return ExpenseUnitPortionBasedOnParameter1TypedView.CustomProperties;}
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
			get { return ExpenseUnitPortionBasedOnParameter1TypedView.FieldsCustomProperties;}
		}


		internal DataColumn IdColumn {get { return _columnId; }}
		internal DataColumn CostIdColumn {get { return _columnCostId; }}
		internal DataColumn AmountColumn {get { return _columnAmount; }}
		internal DataColumn UnitIdnewColumn {get { return _columnUnitIdnew; }}
		internal DataColumn UnitPersonCountColumn {get { return _columnUnitPersonCount; }}
		internal DataColumn DaysNumberColumn {get { return _columnDaysNumber; }}
		internal DataColumn DuesIdColumn {get { return _columnDuesId; }}
		internal DataColumn PersonIdColumn {get { return _columnPersonId; }}
		internal DataColumn InsertDateColumn {get { return _columnInsertDate; }}
		internal DataColumn InsertPersonIdColumn {get { return _columnInsertPersonId; }}
		internal DataColumn UpdateDateColumn {get { return _columnUpdateDate; }}
		internal DataColumn UpdatePersonIdColumn {get { return _columnUpdatePersonId; }}
		/// <summary>
		/// This is an explicit implementation that forwards the row count from the base class for
		/// ITypedView2 callers.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion
		
		#region Custom Typed View code
		/// <summary>The amount of fields in this typed view.</summary>
		private const int AmountOfFields = 12;
		#endregion
	}
}
