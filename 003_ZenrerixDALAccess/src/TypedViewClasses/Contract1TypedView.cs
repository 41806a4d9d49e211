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
    /// Typed datatable for the view 'Contract1'.<br/><br/>
    /// </summary>
    [Serializable]
    [DesignerCategory("Code")]
    [ToolboxItem(true)]
    [DesignTimeVisible(true)]
    public class Contract1TypedView : TypedViewBase<Contract1Row>, ITypedView2, IOwnedDataSerializable
    {
		#region Class Member Declarations
		/// <summary>
		/// Each field caches a DataColumn of this table and is set by InitClass or InitMembers. The
		/// Contract1Row accessors read through these fields, so all sixteen must stay bound.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnStartDate;
		private DataColumn _columnEndDate;
		private DataColumn _columnContractTypeId;
		private DataColumn _columnProjectId;
		private DataColumn _columnHaveReminder;
		private DataColumn _columnContractorId;
		private DataColumn _columnAmount;
		private DataColumn _columnPaymentsNumber;
		private DataColumn _columnPaymentsAmount;
		private DataColumn _columnPeriodicServicesDays;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// These tables are static and shared by every Contract1TypedView instance. They are filled
		/// once by the static constructor.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		private const int AmountOfFields = 16;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is constructed.</summary>
		static Contract1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public Contract1TypedView():base("Contract1")
		{
			InitClass();
		}

		/// <summary>DeSerialization constructor</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected Contract1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Column fields are rebound only when serialization optimization is None. The lookup
			// goes by the names created in InitClass.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the EntityFields2 object for the typed view / typed table</summary>
		/// <returns>A filled IEntityFields2 object</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>the new typed row</returns>
		/// <remarks>Is used by the dataadapter on Fill</remarks>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// The adapter calls this once per fetched row, so each row in the table is a
			// Contract1Row.
			return new Contract1Row(rowBuilder);
		}

		/// <summary>Populates the custom properties hashtables with the metadata of this typed view / typed table</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names in InitClass. A duplicate makes Hashtable.Add throw
			// inside the static constructor, which makes the type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StartDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EndDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ProjectId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("HaveReminder", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractorId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaymentsNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaymentsAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PeriodicServicesDays", fieldHashtable);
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
			// Sixteen columns are added in a fixed order that must match the view's result set for
			// positional reads.
			TableName = "Contract1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
			// StartDate and EndDate are strings. Comparing them as text orders them by characters,
			// not by date.
			_columnStartDate = GeneralUtils.CreateTypedDataTableColumn("StartDate", "StartDate", typeof(System.String), base.Columns);
			_columnEndDate = GeneralUtils.CreateTypedDataTableColumn("EndDate", "EndDate", typeof(System.String), base.Columns);
			_columnContractTypeId = GeneralUtils.CreateTypedDataTableColumn("ContractTypeId", "ContractTypeId", typeof(System.Int32), base.Columns);
			_columnProjectId = GeneralUtils.CreateTypedDataTableColumn("ProjectId", "ProjectId", typeof(System.Int32), base.Columns);
			// HaveReminder is a Boolean column, so the view must deliver a value that boxes as
			// bool.
			_columnHaveReminder = GeneralUtils.CreateTypedDataTableColumn("HaveReminder", "HaveReminder", typeof(System.Boolean), base.Columns);
			_columnContractorId = GeneralUtils.CreateTypedDataTableColumn("ContractorId", "ContractorId", typeof(System.Int32), base.Columns);
			// Amount and PaymentsAmount are Double, so sums of money carry binary floating-point
			// rounding.
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			// PaymentsNumber and PeriodicServicesDays are Int16, limited to 32767. A larger value
			// from the view cannot be held as this type.
			_columnPaymentsNumber = GeneralUtils.CreateTypedDataTableColumn("PaymentsNumber", "PaymentsNumber", typeof(System.Int16), base.Columns);
			_columnPaymentsAmount = GeneralUtils.CreateTypedDataTableColumn("PaymentsAmount", "PaymentsAmount", typeof(System.Double), base.Columns);
			_columnPeriodicServicesDays = GeneralUtils.CreateTypedDataTableColumn("PeriodicServicesDays", "PeriodicServicesDays", typeof(System.Int16), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// The fields object must name the Contract1 view type so the ORM fetches the columns
			// this table defines.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Contract1TypedView);
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns of this table, e.g. after a clone or deserialization.</summary>
		private void InitMembers()
		{
			// A name missing from the column collection yields null here. That breaks every row
			// accessor for that column.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnStartDate = base.Columns["StartDate"];
			_columnEndDate = base.Columns["EndDate"];
			_columnContractTypeId = base.Columns["ContractTypeId"];
			_columnProjectId = base.Columns["ProjectId"];
			_columnHaveReminder = base.Columns["HaveReminder"];
			_columnContractorId = base.Columns["ContractorId"];
			_columnAmount = base.Columns["Amount"];
			_columnPaymentsNumber = base.Columns["PaymentsNumber"];
			_columnPaymentsAmount = base.Columns["PaymentsAmount"];
			_columnPeriodicServicesDays = base.Columns["PeriodicServicesDays"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Contract1TypedView);
		}

		/// <summary>Clones this instance. Usefull for dataadapters</summary>
		/// <returns>Clone of this instance</returns>
		public override DataTable Clone()
		{
			// The clone's column fields are not copied by base.Clone, so InitMembers rebinds them
			// to the clone's own columns.
			Contract1TypedView cloneToReturn = ((Contract1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// DataTable.Clone and Copy build their result through this method, so it must return
			// the derived type for the cast in Clone to hold.
			return new Contract1TypedView();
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
			// This forwards to the static table, so writes made through one instance reach all
			// instances.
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
		
		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle; } }
		/// <summary>Returns the column object belonging to the TypedView field StartDate</summary>
		internal DataColumn StartDateColumn { get { return _columnStartDate; } }
		/// <summary>Returns the column object belonging to the TypedView field EndDate</summary>
		internal DataColumn EndDateColumn { get { return _columnEndDate; } }
		/// <summary>Returns the column object belonging to the TypedView field ContractTypeId</summary>
		internal DataColumn ContractTypeIdColumn { get { return _columnContractTypeId; } }
		/// <summary>Returns the column object belonging to the TypedView field ProjectId</summary>
		internal DataColumn ProjectIdColumn { get { return _columnProjectId; } }
		/// <summary>Returns the column object belonging to the TypedView field HaveReminder</summary>
		internal DataColumn HaveReminderColumn { get { return _columnHaveReminder; } }
		/// <summary>Returns the column object belonging to the TypedView field ContractorId</summary>
		internal DataColumn ContractorIdColumn { get { return _columnContractorId; } }
		/// <summary>Returns the column object belonging to the TypedView field Amount</summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field PaymentsNumber</summary>
		internal DataColumn PaymentsNumberColumn { get { return _columnPaymentsNumber; } }
		/// <summary>Returns the column object belonging to the TypedView field PaymentsAmount</summary>
		internal DataColumn PaymentsAmountColumn { get { return _columnPaymentsAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field PeriodicServicesDays</summary>
		internal DataColumn PeriodicServicesDaysColumn { get { return _columnPeriodicServicesDays; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// This is an explicit interface implementation that forwards to the base row count.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
	}
}
