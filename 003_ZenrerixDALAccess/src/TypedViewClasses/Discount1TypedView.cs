namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.Data;
	using System.ComponentModel;
	using System.ComponentModel.Design;
	using System.Runtime.Serialization;
	using System.Collections;
	
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.EntityClasses;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.RelationClasses;



	/// <summary>Typed datatable for the view 'Discount1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
	public class Discount1TypedView : TypedViewBase<Discount1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnAmount;
		private DataColumn _columnComment;
		private DataColumn _columnCanceled;
		private DataColumn _columnIsSystematic;
		private DataColumn _columnDuesId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// These tables are static, so they are shared by every instance of Discount1TypedView.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must match both the ten column fields and the ten keys added in
		/// SetupCustomPropertyHashtables.
		/// </summary>
		private const int AmountOfFields = 10;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static Discount1TypedView()
		{
			SetupCustomPropertyHashtables();
		}


		/// <summary> CTor</summary>
		public Discount1TypedView() : base("Discount1")
		{
			InitClass();
		}

		/// <summary> Protected CTor, for (de)serialization</summary>
		protected Discount1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// Under the optimization value None, the column fields are rebound here after the base
			// has restored the schema. Other optimization values skip this step.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the filled in fields info object. This method can be used to request all mapped field information required for example to create an SDT.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		/// <summary>Creates a new, empty row object and returns it</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Every row this table creates is a Discount1Row.
			return new Discount1Row(rowBuilder);
		}
		
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			// Each field gets its own Hashtable. The keys must match the column names in
			// InitClass.
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Canceled", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsSystematic", fieldHashtable);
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
			TableName = "Discount1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns);
			// Canceled and IsSystematic are typed as Boolean. A null in either column reads as
			// false, so an unset flag cannot be told apart from an explicit false without a null
			// check.
			_columnCanceled = GeneralUtils.CreateTypedDataTableColumn("Canceled", @"Canceled", typeof(System.Boolean), base.Columns);
			_columnIsSystematic = GeneralUtils.CreateTypedDataTableColumn("IsSystematic", @"IsSystematic", typeof(System.Boolean), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", @"DuesId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// The enum value must be the one for Discount1, or the field info will describe
			// another view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Discount1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the member datamembers of this class</summary>
		private void InitMembers()
		{
			// Lookup is by name. A missing column leaves its field null, and the error surfaces
			// later.
			_columnId = base.Columns["Id"];
			_columnAmount = base.Columns["Amount"];
			_columnComment = base.Columns["Comment"];
			_columnCanceled = base.Columns["Canceled"];
			_columnIsSystematic = base.Columns["IsSystematic"];
			_columnDuesId = base.Columns["DuesId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Discount1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// Clone copies the schema but not the private column fields. InitMembers rebinds them
			// to the clone's own columns.
			Discount1TypedView cloneToReturn = (Discount1TypedView)base.Clone();
			cloneToReturn.InitMembers(); 
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new Discount1TypedView();
		}

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per type of this typed view, which is shared among all instances of this typed view type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Gets the custom properties hashtable per type of this typed view, which is shared among all instances of this typed view type.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return CustomProperties;}}

		/// <summary>Gets the fields hashtable per type and per field of custom properties. Is shared among all instances of this typed view type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Gets the fields hashtable per type and per field of custom properties. Is shared among all instances of this typed view type.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn {  get { return _columnId;}}
		/// <summary>Returns the column object belonging to the typed view field Amount</summary>
		internal DataColumn AmountColumn {  get { return _columnAmount;}}
		/// <summary>Returns the column object belonging to the typed view field Comment</summary>
		internal DataColumn CommentColumn {  get { return _columnComment;}}
		/// <summary>Returns the column object belonging to the typed view field Canceled</summary>
		internal DataColumn CanceledColumn {  get { return _columnCanceled;}}
		/// <summary>Returns the column object belonging to the typed view field IsSystematic</summary>
		internal DataColumn IsSystematicColumn {  get { return _columnIsSystematic;}}
		/// <summary>Returns the column object belonging to the typed view field DuesId</summary>
		internal DataColumn DuesIdColumn {  get { return _columnDuesId;}}
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn {  get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn {  get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn {  get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn {  get { return _columnUpdatePersonId;}}
		/// <summary>
		/// Forwards to the base row count so that callers using ITypedView2 get the same value as
		/// the table itself.
		/// </summary>
		int ITypedView2.Count 
		{
			get {return base.Count;}
		}
		#endregion
	}
}
