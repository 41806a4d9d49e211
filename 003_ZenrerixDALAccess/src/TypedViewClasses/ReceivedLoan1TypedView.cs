namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using System.Data;
	using System.Runtime.Serialization;
	using System.Xml.Serialization;
	using System.ComponentModel;
	using System.Collections;

	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Typed view of a C# DataTable which is not a database table, but a view of other tables, defined at runtime.</summary>
	[Serializable, ToolboxItem(true), DesignerCategory("Code"), DesignTimeVisible(true)]
	public class ReceivedLoan1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<ReceivedLoan1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		#region Class Member Declarations

		private DataColumn _columnId;
		private DataColumn _columnAmount;
		private DataColumn _columnReturnedAmount;
		private DataColumn _columnLoanDate;
		private DataColumn _columnCostId;
		private DataColumn _columnPersonId;
		private DataColumn _columnDuesId;
		private DataColumn _columnDescription;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;	
		
		/// <summary>
		/// These tables are static, so they are shared by all instances and filled once in the
		/// static constructor.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// This must equal the number of columns created in InitClass, which is 12 here: Id through
		/// UpdatePersonId.
		/// </summary>
		private const int AmountOfFields = 12;

		#endregion
		
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static ReceivedLoan1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public ReceivedLoan1TypedView():base("ReceivedLoan1")
		{
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected ReceivedLoan1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In this branch the constructor leaves the column fields and _fields unset. Only the
			// other branch resolves them from the columns restored by base(info, context).
			if(SerializationHelper.Optimization == SerializationOptimization.Fast)
			{
				// v1.2 or below client, which doesn't have the optimization in serialization code. DON'T CALL InitMembers
			}
			else
			{
				// The columns already exist after deserialization, so they are looked up by name
				// rather than created again.
				InitMembers();			// v1.3
			}
		}
				
		/// <summary>Gets the list of all EntityFields, stored in a DataTable. Mainly useful for (un)becoming.</summary>
		/// <returns></returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>A new ReceivedLoan1Row object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// A DataAdapter Fill creates every row of this table through this method as a
			// ReceivedLoan1Row.
			return new ReceivedLoan1Row(rowBuilder);
		}

		/// <summary>Builds the hashtables for the properties and fieldsproperties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so the field names must stay unique, and
			// they must match the column names.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReturnedAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("LoanDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class by setting up the data table schema.</summary>
		protected override void InitClass()
		{
			#region Init DataTable Schema
			TableName = "ReceivedLoan1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			// ReturnedAmount is a separate Double column. Nothing here relates it to Amount or
			// checks that it is not greater than Amount.
			_columnReturnedAmount = GeneralUtils.CreateTypedDataTableColumn("ReturnedAmount", "ReturnedAmount", typeof(System.Double), base.Columns);
			// LoanDate is stored as a string and is not parsed here.
			_columnLoanDate = GeneralUtils.CreateTypedDataTableColumn("LoanDate", "LoanDate", typeof(System.String), base.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// The fields object is tied to TypedViewType.ReceivedLoan1TypedView and is expected to
			// match the columns created above.
			_fields = DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ReceivedLoan1TypedView);
			#endregion

			// This is called only after all column fields and _fields are set.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Each name must match the name used in InitClass exactly, or the indexer returns null
			// for that column.
			_columnId = base.Columns["Id"];
			_columnAmount = base.Columns["Amount"];
			_columnReturnedAmount = base.Columns["ReturnedAmount"];
			_columnLoanDate = base.Columns["LoanDate"];
			_columnCostId = base.Columns["CostId"];
			_columnPersonId = base.Columns["PersonId"];
			_columnDuesId = base.Columns["DuesId"];
			_columnDescription = base.Columns["Description"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ReceivedLoan1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The clone owns separate DataColumn objects, so its column fields are re-resolved by
			// name to point at its own columns.
			ReceivedLoan1TypedView cloneToReturn = ((ReceivedLoan1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable.Clone creates the new table through this method, so the clone is a
			// ReceivedLoan1TypedView.
			return new ReceivedLoan1TypedView();
		}

		/// <summary>Gets the custom properties hashtable per field of this typed view</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}

		/// <summary>Returns the custom properties hashtable per field of this typed view. Is merged with base elements' custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}

		/// <summary>Gets the custom properties hashtable of the fields of this typed view</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}

		/// <summary>Returns the custom properties hashtable per field of this typed view, so the fields of the elements as well. Is merged with the base elements' fields custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn IdColumn { get { return _columnId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn ReturnedAmountColumn { get { return _columnReturnedAmount;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn LoanDateColumn { get { return _columnLoanDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		/// <summary>
		/// This is the explicit ITypedView2 member, and it returns the row count of the table.
		/// </summary>
		int ITypedView2.Count
		{
			get { return base.Count;}
		}

	}
}
