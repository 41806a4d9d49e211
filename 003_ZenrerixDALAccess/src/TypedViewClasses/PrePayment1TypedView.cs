///////////////////////////////////////////////////////////////
// This is generated code. 
///////////////////////////////////////////////////////////////
using System;
using System.ComponentModel;
using System.Data;
using System.Collections;
using System.Runtime.Serialization;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;


namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'PrePayment1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PrePayment1TypedView : TypedViewBase<PrePayment1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// As in PersonUnit1TypedView, each column field is set in InitClass and looked up again by
		/// name in InitMembers. Both places must agree.
		/// </summary>
		private global::System.Data.DataColumn _columnId;
		private global::System.Data.DataColumn _columnAmount;
		private global::System.Data.DataColumn _columnPaymentDate;
		private global::System.Data.DataColumn _columnCostId;
		private global::System.Data.DataColumn _columnDuesId;
		private global::System.Data.DataColumn _columnPersonId;
		private global::System.Data.DataColumn _columnDescription;
		private global::System.Data.DataColumn _columnInsertDate;
		private global::System.Data.DataColumn _columnInsertPersonId;
		private global::System.Data.DataColumn _columnUpdateDate;
		private global::System.Data.DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;

		/// <summary>
		/// Filled once, in the static constructor. Nothing shown adds to it.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// This equals the number of column fields declared above: 11.
		/// </summary>
		private const int AmountOfFields = 11;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is created.</summary>
		static PrePayment1TypedView()
		{
			// Builds the shared hashtables before the first instance exists.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public PrePayment1TypedView():base("PrePayment1")
		{
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected PrePayment1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The columns are rebound only when no serialization optimization is active. Otherwise
			// this constructor leaves the column fields unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the IEntityFields2 object for the requested field collection.</summary>
		/// <returns>Corresponding IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo() 
		{
			return _fields;
		}
		
		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Supplied row builder to pass to the typed row</param>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Every row of this table is a PrePayment1Row.
			return new PrePayment1Row(rowBuilder);
		}
	

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name appears once. The keys
			// match the column names in InitClass.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaymentDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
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

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// The table name must match the name given to the base constructor.
			TableName = "PrePayment1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			// Amount is Double, a binary floating-point type. Sums of many amounts can carry small
			// rounding differences, for example 0.1 + 0.2 gives 0.30000000000000004.
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			// PaymentDate is text. It sorts by string comparison, not by date.
			_columnPaymentDate = GeneralUtils.CreateTypedDataTableColumn("PaymentDate", "PaymentDate", typeof(System.String), base.Columns);
			// CostId and DuesId are separate columns. Each row may carry either, both, or neither,
			// because no constraint is set here.
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(System.Int32), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// The fields object is created per instance from the factory.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PrePayment1TypedView);
			// Runs only after all 11 columns exist.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// A name that differs from the one in InitClass leaves the field null, and the row
			// accessors that use it then fail.
			_columnId = base.Columns["Id"];
			_columnAmount = base.Columns["Amount"];
			_columnPaymentDate = base.Columns["PaymentDate"];
			_columnCostId = base.Columns["CostId"];
			_columnDuesId = base.Columns["DuesId"];
			_columnPersonId = base.Columns["PersonId"];
			_columnDescription = base.Columns["Description"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			
			// Rebuilt here because a clone or a deserialized table does not run InitClass.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PrePayment1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The clone has its own Columns collection. Its column fields must be rebound to those
			// columns.
			PrePayment1TypedView cloneToReturn = (PrePayment1TypedView)base.Clone();
			// Without this call, the clone's rows would use column fields that belong to another
			// table.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance() 
		{
			// The new instance runs the public constructor and gets a full column set.
			return new PrePayment1TypedView();
		}


		#region Custom Property Hashtable Setup

		/// <summary>Gets the Hashtable with custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}
        
		/// <summary>Gets the Hashtable with custom properties for the fields in this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Retrieves the custom properties for this TypedView type.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{
			// Returns the static table, shared by all instances.
			get { return PrePayment1TypedView.CustomProperties; }
		}

		/// <summary>Retrieves the custom properties for the fields of this typed view. The returned IDictionary instance is 
		/// a hashtable with per fieldname (string) a hashtable of name-value pairs.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			get { return PrePayment1TypedView.FieldsCustomProperties; }
		}

		#endregion
		
		#region Class Property Declarations
		
		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field Amount</summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field PaymentDate</summary>
		internal DataColumn PaymentDateColumn { get { return _columnPaymentDate; } }
		/// <summary>Returns the column object belonging to the TypedView field CostId</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId; } }
		/// <summary>Returns the column object belonging to the TypedView field DuesId</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field Description</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// An explicit interface member, visible only through ITypedView2. It returns the base
		/// table's row count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get
			{
				return base.Count;
			}
		}
		#endregion
	}
}
