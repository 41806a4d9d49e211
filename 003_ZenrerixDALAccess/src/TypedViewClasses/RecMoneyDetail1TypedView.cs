using System;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.Collections;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'RecMoneyDetail1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public partial class RecMoneyDetail1TypedView : TypedViewBase<RecMoneyDetail1Row>, ITypedView2
	{
		private DataColumn _columnId;
		private DataColumn _columnRecMoneyId;
		private DataColumn _columnIncomeId_;
		private DataColumn _columnMonthlyChargeId_;
		private DataColumn _columnOtherExpenseId_;
		private DataColumn _columnPartialAmount;
		private DataColumn _columnPayDate;
		private DataColumn _columnIsCanceled;
		private DataColumn _columnBehalfOf;
		private DataColumn _columnDuesId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Matches the fourteen columns built in InitClass and the fourteen entries in
		/// SetupCustomPropertyHashtables; adding a field means changing all three.
		/// </summary>
		private const int AmountOfFields = 14;
		#region Class Constructor
		
		/// <summary>
		/// Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class is constructed.
		/// </summary>
		static RecMoneyDetail1TypedView()
		{
			// Runs once per type, before first use, so the static hashtables exist before any
			// instance or static property reads them.
			SetupCustomPropertyHashtables();
		}
		#endregion
		
		/// <summary>Constructor</summary>
		public RecMoneyDetail1TypedView():base("RecMoneyDetail1")
		{
			InitClass();
		}

		/// <summary>Constructor, initializes the class with data</summary>
		protected RecMoneyDetail1TypedView(SerializationInfo info, StreamingContext context):base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			// InitMembers looks columns up by name, so the names here must match those used in
			// InitClass; a mismatch leaves the field null and the row accessors fail.
			InitMembers();
		}
		
		/// <summary>Returns the IEntityFields2 the typed view is based on.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Gets a new RecMoneyDetail1Row object.</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			return new RecMoneyDetail1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once or
			// the type initializer fails and the type cannot be used.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IncomeId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MonthlyChargeId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("OtherExpenseId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PartialAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PayDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsCanceled", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("BehalfOf", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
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
			// Columns are created in this order, which fixes their positions in the table; the
			// order should follow the view's field order.
			TableName = "RecMoneyDetail1";	
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnRecMoneyId = GeneralUtils.CreateTypedDataTableColumn("RecMoneyId", "RecMoneyId", typeof(System.Int32), base.Columns);
			_columnIncomeId_ = GeneralUtils.CreateTypedDataTableColumn("IncomeId_", "IncomeId_", typeof(System.Int32), base.Columns);
			_columnMonthlyChargeId_ = GeneralUtils.CreateTypedDataTableColumn("MonthlyChargeId_", "MonthlyChargeId_", typeof(System.Int32), base.Columns);
			_columnOtherExpenseId_ = GeneralUtils.CreateTypedDataTableColumn("OtherExpenseId_", "OtherExpenseId_", typeof(System.Int32), base.Columns);
			_columnPartialAmount = GeneralUtils.CreateTypedDataTableColumn("PartialAmount", "PartialAmount", typeof(System.Double), base.Columns);
			_columnPayDate = GeneralUtils.CreateTypedDataTableColumn("PayDate", "PayDate", typeof(System.String), base.Columns);
			_columnIsCanceled = GeneralUtils.CreateTypedDataTableColumn("IsCanceled", "IsCanceled", typeof(System.Boolean), base.Columns);
			_columnBehalfOf = GeneralUtils.CreateTypedDataTableColumn("BehalfOf", "BehalfOf", typeof(System.Int32), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// The fields object is rebuilt from the factory rather than copied, so every instance,
			// clone or deserialized copy gets its own.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecMoneyDetail1TypedView);
			// Called last, so any partial-class hook sees every column already created.
			OnInitialized();
		}

		/// <summary>Initializes the member variables of the class.</summary>
		private void InitMembers()
		{
			_columnId = base.Columns["Id"];
			_columnRecMoneyId = base.Columns["RecMoneyId"];
			_columnIncomeId_ = base.Columns["IncomeId_"];
			_columnMonthlyChargeId_ = base.Columns["MonthlyChargeId_"];
			_columnOtherExpenseId_ = base.Columns["OtherExpenseId_"];
			_columnPartialAmount = base.Columns["PartialAmount"];
			_columnPayDate = base.Columns["PayDate"];
			_columnIsCanceled = base.Columns["IsCanceled"];
			_columnBehalfOf = base.Columns["BehalfOf"];
			_columnDuesId = base.Columns["DuesId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Same factory call as InitClass, so a rebound table exposes fields just as a newly
			// built one does.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecMoneyDetail1TypedView);
		}

		/// <summary>Creates a clone of this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// DataTable.Clone copies the schema but not these cached column fields, so InitMembers
			// rebinds them on the copy before it is returned.
			RecMoneyDetail1TypedView cloneToReturn = (RecMoneyDetail1TypedView)base.Clone(); 
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Returning the typed class keeps copies made by DataTable typed, so rows built in
			// them cast to RecMoneyDetail1Row.
			return new RecMoneyDetail1TypedView();
		}
		
		#region Custom Properties
		/// <summary>
		/// Gets the Hashtable with custom properties for this TypedView type.
		/// </summary>
		/// <remarks>Only available at runtime</remarks>
		public static Hashtable CustomProperties
		{
			// The table is static and shared by all instances, so a change made through one
			// instance shows in all of them.
			get { return _customProperties;}
		}

		/// <summary>
		/// Gets the Hashtable with custom properties for all typed view fields  of this TypedView type.
		/// </summary> 
		/// <remarks>Only available at runtime</remarks>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the custom properties for this TypedView type.</summary>
		/// <remarks>Only available at runtime.</remarks>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return RecMoneyDetail1TypedView.CustomProperties;}
		}

		/// <summary>Gets the custom properties for the typed view fields of this TypedView type.</summary>
		/// <remarks>Only available at runtime.</remarks>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return RecMoneyDetail1TypedView.FieldsCustomProperties;}
		}

		#endregion

		
		#region Table Column Property Access
				
		#region IdColumn

		/// <summary>Gets the DataColumn object for the typed view field Id</summary>
		internal DataColumn IdColumn
		{
			get { return _columnId; }
		}
		#endregion
		#region RecMoneyIdColumn

		/// <summary>Gets the DataColumn object for the typed view field RecMoneyId</summary>
		internal DataColumn RecMoneyIdColumn
		{
			get { return _columnRecMoneyId; }
		}
		#endregion
		#region IncomeId_Column

		/// <summary>Gets the DataColumn object for the typed view field IncomeId_</summary>
		internal DataColumn IncomeId_Column
		{
			get { return _columnIncomeId_; }
		}
		#endregion
		#region MonthlyChargeId_Column

		/// <summary>Gets the DataColumn object for the typed view field MonthlyChargeId_</summary>
		internal DataColumn MonthlyChargeId_Column
		{
			get { return _columnMonthlyChargeId_; }
		}
		#endregion
		#region OtherExpenseId_Column

		/// <summary>Gets the DataColumn object for the typed view field OtherExpenseId_</summary>
		internal DataColumn OtherExpenseId_Column
		{
			get { return _columnOtherExpenseId_; }
		}
		#endregion
		#region PartialAmountColumn

		/// <summary>Gets the DataColumn object for the typed view field PartialAmount</summary>
		internal DataColumn PartialAmountColumn
		{
			get { return _columnPartialAmount; }
		}
		#endregion
		#region PayDateColumn

		/// <summary>Gets the DataColumn object for the typed view field PayDate</summary>
		internal DataColumn PayDateColumn
		{
			get { return _columnPayDate; }
		}
		#endregion
		#region IsCanceledColumn

		/// <summary>Gets the DataColumn object for the typed view field IsCanceled</summary>
		internal DataColumn IsCanceledColumn
		{
			get { return _columnIsCanceled; }
		}
		#endregion
		#region BehalfOfColumn

		/// <summary>Gets the DataColumn object for the typed view field BehalfOf</summary>
		internal DataColumn BehalfOfColumn
		{
			get { return _columnBehalfOf; }
		}
		#endregion
		#region DuesIdColumn

		/// <summary>Gets the DataColumn object for the typed view field DuesId</summary>
		internal DataColumn DuesIdColumn
		{
			get { return _columnDuesId; }
		}
		#endregion
		#region InsertDateColumn

		/// <summary>Gets the DataColumn object for the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn
		{
			get { return _columnInsertDate; }
		}
		#endregion
		#region InsertPersonIdColumn

		/// <summary>Gets the DataColumn object for the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn
		{
			get { return _columnInsertPersonId; }
		}
		#endregion
		#region UpdateDateColumn

		/// <summary>Gets the DataColumn object for the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn
		{
			get { return _columnUpdateDate; }
		}
		#endregion
		#region UpdatePersonIdColumn

		/// <summary>Gets the DataColumn object for the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn
		{
			get { return _columnUpdatePersonId; }
		}
		#endregion
		#endregion
		
		#region ITypedView Members

		int ITypedView2.Count
		{
			// Gives the interface the row count of the base table, so a count taken through
			// ITypedView2 matches the rows in the table.
			get { return base.Count; }
		}
		#endregion
	}
}
