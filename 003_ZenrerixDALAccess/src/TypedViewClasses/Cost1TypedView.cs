using System;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Xml.Serialization;
using System.Data.Common;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.TypedViewClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Purely tyhped class which represents the view 'Cost1'.</summary>
	[Serializable]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	[DesignerCategoryAttribute("Code")]
	public class Cost1TypedView : TypedViewBase<Cost1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Column objects are cached in fields so row accessors avoid lookups by name; InitClass
		/// and InitMembers must both assign every one of them, or accessors on clones and
		/// deserialized copies will hit null columns.
		/// </summary>
		private DataColumn _columnCostKindId;
		private DataColumn _columnAmount;
		private DataColumn _columnCostDate;
		private DataColumn _columnStartDate;
		private DataColumn _columnFinishDate;
		private DataColumn _columnComment;
		private DataColumn _columnId;
		private DataColumn _columnAccountId_;
		private DataColumn _columnGroupId;
		private DataColumn _columnGroupUsage;
		private DataColumn _columnPaid;
		private DataColumn _columnPaidDate;
		private DataColumn _columnMoneyT;
		private DataColumn _columnContractor;
		private DataColumn _columnProjectId;
		private DataColumn _columnSubscription;
		private DataColumn _columnConsumptionAmount;
		private DataColumn _columnBranch;
		private DataColumn _columnContractId;
		private DataColumn _columnDivided;
		private DataColumn _columnDivisionDate;
		private DataColumn _columnDividedBySystem;
		private DataColumn _columnDivisionDescription;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field metadata for the view, rebuilt from the factory both in InitClass and in
		/// InitMembers, so it is never carried over from a source instance.
		/// </summary>
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass, which is 27.
		/// </summary>
		private const int AmountOfFields = 27;

		/// <summary>
		/// Runs once per type, before any instance or static member is used, so the shared
		/// hashtables exist before CustomProperties is read.
		/// </summary>
		static Cost1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public Cost1TypedView() : base("Cost1")
		{
			InitClass();
		}

		/// <summary>CTor</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected Cost1TypedView(SerializationInfo info, StreamingContext context)  : base(info, context)
		{
			// With no serialization optimization the base constructor restores the columns by name
			// but not these cached fields, so they are re-linked here; under any other setting
			// this constructor leaves them unassigned.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>See base class.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new row</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			return new Cost1Row(rowBuilder);
		}

		#region Custom Typed View code
		/// <summary>
		/// Each of the 27 field names gets its own empty table; the keys must match the column
		/// names exactly, and adding a name twice throws an ArgumentException.
		/// </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			// A fresh Hashtable is made before every Add so that no two fields share one instance.
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StartDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FinishDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AccountId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupUsage", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Paid", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaidDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MoneyT", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Contractor", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ProjectId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Subscription", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ConsumptionAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Branch", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Divided", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DivisionDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DividedBySystem", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DivisionDescription", fieldHashtable);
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

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// The table name must be set before the columns are added so that it matches the name
			// passed to the base constructor.
			TableName = "Cost1";
			// Column order here sets the order of the columns in the DataTable; the row accessors
			// go through the cached objects, so changing the order does not affect them.
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(System.Int32), base.Columns);
			// Amount, MoneyT, Subscription and ConsumptionAmount are Double, so sums of them carry
			// binary floating-point rounding; for example 0.1 plus 0.2 does not equal exactly 0.3.
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			_columnCostDate = GeneralUtils.CreateTypedDataTableColumn("CostDate", "CostDate", typeof(System.String), base.Columns);
			_columnStartDate = GeneralUtils.CreateTypedDataTableColumn("StartDate", "StartDate", typeof(System.String), base.Columns);
			_columnFinishDate = GeneralUtils.CreateTypedDataTableColumn("FinishDate", "FinishDate", typeof(System.String), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", "Comment", typeof(System.String), base.Columns);
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnAccountId_ = GeneralUtils.CreateTypedDataTableColumn("AccountId_", "AccountId_", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", "GroupId", typeof(System.Int32), base.Columns);
			_columnGroupUsage = GeneralUtils.CreateTypedDataTableColumn("GroupUsage", "GroupUsage", typeof(System.String), base.Columns);
			_columnPaid = GeneralUtils.CreateTypedDataTableColumn("Paid", "Paid", typeof(System.Boolean), base.Columns);
			_columnPaidDate = GeneralUtils.CreateTypedDataTableColumn("PaidDate", "PaidDate", typeof(System.String), base.Columns);
			_columnMoneyT = GeneralUtils.CreateTypedDataTableColumn("MoneyT", "MoneyT", typeof(System.Double), base.Columns);
			_columnContractor = GeneralUtils.CreateTypedDataTableColumn("Contractor", "Contractor", typeof(System.Int32), base.Columns);
			_columnProjectId = GeneralUtils.CreateTypedDataTableColumn("ProjectId", "ProjectId", typeof(System.Int32), base.Columns);
			_columnSubscription = GeneralUtils.CreateTypedDataTableColumn("Subscription", "Subscription", typeof(System.Double), base.Columns);
			_columnConsumptionAmount = GeneralUtils.CreateTypedDataTableColumn("ConsumptionAmount", "ConsumptionAmount", typeof(System.Double), base.Columns);
			_columnBranch = GeneralUtils.CreateTypedDataTableColumn("Branch", "Branch", typeof(System.String), base.Columns);
			_columnContractId = GeneralUtils.CreateTypedDataTableColumn("ContractId", "ContractId", typeof(System.Int32), base.Columns);
			_columnDivided = GeneralUtils.CreateTypedDataTableColumn("Divided", "Divided", typeof(System.Boolean), base.Columns);
			_columnDivisionDate = GeneralUtils.CreateTypedDataTableColumn("DivisionDate", "DivisionDate", typeof(System.String), base.Columns);
			_columnDividedBySystem = GeneralUtils.CreateTypedDataTableColumn("DividedBySystem", "DividedBySystem", typeof(System.Boolean), base.Columns);
			_columnDivisionDescription = GeneralUtils.CreateTypedDataTableColumn("DivisionDescription", "DivisionDescription", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// Field metadata is created after the columns, and OnInitialized is called last, so
			// any handler runs only once the table is fully built.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Cost1TypedView);
			OnInitialized();
		}

		///<summary>Creates a new instance of this TypedView type.</summary>
		public override DataTable Clone()
		{
			// The base clone copies the column schema but not the cached column fields, which
			// would still be null on the copy.
			Cost1TypedView cloneToReturn = (Cost1TypedView)base.Clone();
			// Re-links the cached fields to the clone's own columns; without this, accessors on
			// the clone's rows would use null columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary>Initializes the members, after a clone or deserialization.</summary>
		private void InitMembers()
		{
			// Looks each column up by its name; a name that differs from the one used in InitClass
			// leaves the field null, and accessors then fail.
			_columnCostKindId = base.Columns["CostKindId"];
			_columnAmount = base.Columns["Amount"];
			_columnCostDate = base.Columns["CostDate"];
			_columnStartDate = base.Columns["StartDate"];
			_columnFinishDate = base.Columns["FinishDate"];
			_columnComment = base.Columns["Comment"];
			_columnId = base.Columns["Id"];
			_columnAccountId_ = base.Columns["AccountId_"];
			_columnGroupId = base.Columns["GroupId"];
			_columnGroupUsage = base.Columns["GroupUsage"];
			_columnPaid = base.Columns["Paid"];
			_columnPaidDate = base.Columns["PaidDate"];
			_columnMoneyT = base.Columns["MoneyT"];
			_columnContractor = base.Columns["Contractor"];
			_columnProjectId = base.Columns["ProjectId"];
			_columnSubscription = base.Columns["Subscription"];
			_columnConsumptionAmount = base.Columns["ConsumptionAmount"];
			_columnBranch = base.Columns["Branch"];
			_columnContractId = base.Columns["ContractId"];
			_columnDivided = base.Columns["Divided"];
			_columnDivisionDate = base.Columns["DivisionDate"];
			_columnDividedBySystem = base.Columns["DividedBySystem"];
			_columnDivisionDescription = base.Columns["DivisionDescription"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Cost1TypedView);
		}
		
		/// <summary>Creates a new typed view instance</summary>
		protected override DataTable CreateInstance()
		{
			// Used when DataTable needs a fresh empty table of this type; going through the public
			// constructor means InitClass builds the columns.
			return new Cost1TypedView();
		}
		
		/// <summary> Gets a collection with the custom properties of this typed view/typed view row type.</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}

		/// <summary>Gets a collection with the custom properties of this typed view/typed view row type.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}

		/// <summary> Gets a collection with the custom properties of the fields of this typed view/typed view row type.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}

		/// <summary>Gets a collection with the custom properties of the fields of this typed view/typed view row type.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary> Returns the column object belonging to the TypedView field CostKindId<br/><br/></summary>
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId; } }
		/// <summary> Returns the column object belonging to the TypedView field Amount<br/><br/></summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary> Returns the column object belonging to the TypedView field CostDate<br/><br/></summary>
		internal DataColumn CostDateColumn { get { return _columnCostDate; } }
		/// <summary> Returns the column object belonging to the TypedView field StartDate<br/><br/></summary>
		internal DataColumn StartDateColumn { get { return _columnStartDate; } }
		/// <summary> Returns the column object belonging to the TypedView field FinishDate<br/><br/></summary>
		internal DataColumn FinishDateColumn { get { return _columnFinishDate; } }
		/// <summary> Returns the column object belonging to the TypedView field Comment<br/><br/></summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary> Returns the column object belonging to the TypedView field Id<br/><br/></summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary> Returns the column object belonging to the TypedView field AccountId_<br/><br/></summary>
		internal DataColumn AccountId_Column { get { return _columnAccountId_; } }
		/// <summary> Returns the column object belonging to the TypedView field GroupId<br/><br/></summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary> Returns the column object belonging to the TypedView field GroupUsage<br/><br/></summary>
		internal DataColumn GroupUsageColumn { get { return _columnGroupUsage; } }
		/// <summary> Returns the column object belonging to the TypedView field Paid<br/><br/></summary>
		internal DataColumn PaidColumn { get { return _columnPaid; } }
		/// <summary> Returns the column object belonging to the TypedView field PaidDate<br/><br/></summary>
		internal DataColumn PaidDateColumn { get { return _columnPaidDate; } }
		/// <summary> Returns the column object belonging to the TypedView field MoneyT<br/><br/></summary>
		internal DataColumn MoneyTColumn { get { return _columnMoneyT; } }
		/// <summary> Returns the column object belonging to the TypedView field Contractor<br/><br/></summary>
		internal DataColumn ContractorColumn { get { return _columnContractor; } }
		/// <summary> Returns the column object belonging to the TypedView field ProjectId<br/><br/></summary>
		internal DataColumn ProjectIdColumn { get { return _columnProjectId; } }
		/// <summary> Returns the column object belonging to the TypedView field Subscription<br/><br/></summary>
		internal DataColumn SubscriptionColumn { get { return _columnSubscription; } }
		/// <summary> Returns the column object belonging to the TypedView field ConsumptionAmount<br/><br/></summary>
		internal DataColumn ConsumptionAmountColumn { get { return _columnConsumptionAmount; } }
		/// <summary> Returns the column object belonging to the TypedView field Branch<br/><br/></summary>
		internal DataColumn BranchColumn { get { return _columnBranch; } }
		/// <summary> Returns the column object belonging to the TypedView field ContractId<br/><br/></summary>
		internal DataColumn ContractIdColumn { get { return _columnContractId; } }
		/// <summary> Returns the column object belonging to the TypedView field Divided<br/><br/></summary>
		internal DataColumn DividedColumn { get { return _columnDivided; } }
		/// <summary> Returns the column object belonging to the TypedView field DivisionDate<br/><br/></summary>
		internal DataColumn DivisionDateColumn { get { return _columnDivisionDate; } }
		/// <summary> Returns the column object belonging to the TypedView field DividedBySystem<br/><br/></summary>
		internal DataColumn DividedBySystemColumn { get { return _columnDividedBySystem; } }
		/// <summary> Returns the column object belonging to the TypedView field DivisionDescription<br/><br/></summary>
		internal DataColumn DivisionDescriptionColumn { get { return _columnDivisionDescription; } }
		/// <summary> Returns the column object belonging to the TypedView field InsertDate<br/><br/></summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary> Returns the column object belonging to the TypedView field InsertPersonId<br/><br/></summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary> Returns the column object belonging to the TypedView field UpdateDate<br/><br/></summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary> Returns the column object belonging to the TypedView field UpdatePersonId<br/><br/></summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
	}
}
