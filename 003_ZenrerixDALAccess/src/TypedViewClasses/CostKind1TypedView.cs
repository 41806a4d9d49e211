using System;
using System.ComponentModel;
using System.Collections;
using System.Data;
using System.Runtime.Serialization;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the typed view 'CostKind1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public partial class CostKind1TypedView : TypedViewBase<CostKind1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// These fields are set by InitClass for a new table, and by InitMembers after
		/// deserialization or Clone; the row accessors read them through the internal column
		/// properties.
		/// </summary>
		private DataColumn	_columnId;
		private DataColumn	_columnTitle;
		private DataColumn	_columnGroup;
		private DataColumn	_columnTopGroup;
		private DataColumn	_columnIsSystematic;
		private DataColumn	_columnContractorId;
		private DataColumn	_columnCostTypeId;
		private DataColumn	_columnInsertDate;
		private DataColumn	_columnInsertPersonId;
		private DataColumn	_columnUpdateDate;
		private DataColumn	_columnUpdatePersonId;
		/// <summary>
		/// The field descriptions come from the factory for this view type and are returned
		/// unchanged by GetFieldsInfo.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// Static, so every instance shares the same hashtables; a change made through one instance
		/// is seen by all of them.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must match the number of columns created in InitClass, which is 11.
		/// </summary>
		private const int AmountOfFields = 11;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static CostKind1TypedView()
		{
			// Runs once per type, before any instance exists, so the static property tables are
			// never null when read.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public CostKind1TypedView():base("CostKind1")
		{
			// Builds the columns from scratch; the deserialization constructor does not call this.
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		protected CostKind1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With no serialization optimization, the base class restores the columns and only the
			// cached column references need rebinding; with optimization on, InitMembers is not
			// called here.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the IEntityFields2 object for this typed view which represents the columns located in this typed view.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new, empty strong typed DataRow.</summary>
		/// <param name="rowBuilder">The row builder.</param>
		/// <returns>The new, empty, strong typed DataRow.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			return new CostKind1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Each field gets its own empty hashtable keyed by its name; a duplicate name would
			// make Add throw during static initialization.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Group", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TopGroup", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsSystematic", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractorId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostTypeId", fieldHashtable);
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
			// The table name must equal the name given to the base constructor so both refer to
			// the same view.
			TableName = "CostKind1";		
			// The column names passed here are the keys InitMembers later uses for its lookups;
			// renaming a column means changing both places.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), base.Columns);
			_columnGroup = GeneralUtils.CreateTypedDataTableColumn("Group", @"Group", typeof(System.String), base.Columns);
			_columnTopGroup = GeneralUtils.CreateTypedDataTableColumn("TopGroup", @"TopGroup", typeof(System.String), base.Columns);
			_columnIsSystematic = GeneralUtils.CreateTypedDataTableColumn("IsSystematic", @"IsSystematic", typeof(System.Boolean), base.Columns);
			_columnContractorId = GeneralUtils.CreateTypedDataTableColumn("ContractorId", @"ContractorId", typeof(System.Int32), base.Columns);
			_columnCostTypeId = GeneralUtils.CreateTypedDataTableColumn("CostTypeId", @"CostTypeId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);

			// Created after the columns exist and before OnInitialized, so handlers attached to
			// that hook can see both the columns and the fields.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostKind1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member variables.</summary>
		private void InitMembers()
		{
			// A name missing from Columns returns null here, and the accessor for that column
			// would then fail the first time it is used.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnGroup = base.Columns["Group"];
			_columnTopGroup = base.Columns["TopGroup"];
			_columnIsSystematic = base.Columns["IsSystematic"];
			_columnContractorId = base.Columns["ContractorId"];
			_columnCostTypeId = base.Columns["CostTypeId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			
			// Recreated rather than copied, because the deserialized or cloned table does not
			// bring this reference along.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CostKind1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <remarks>Clones this instance as a new CostKind1TypedView instance with a clone of its current DataRows in it.</remarks>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base Clone copies the column structure, but the copy's cached column fields are
			// still unset, so InitMembers must run before the clone is used.
			CostKind1TypedView cloneToReturn = (CostKind1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>A new instance of a DataTable class.</returns>
		protected override DataTable CreateInstance()
		{
			// Gives DataTable a CostKind1TypedView instead of a plain table when it creates
			// copies, so the typed rows and columns are kept.
			return new CostKind1TypedView();
		}
		
		#region Class Property Declarations
		/// <summary>Returns the hashtable with the custom properties for this TypedView type.</summary>
		public static System.Collections.Hashtable CustomProperties { get {return _customProperties;} }
		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView type.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties { get {return _fieldsCustomProperties;} }
		
		/// <summary>Returns the hashtable with the custom properties for this TypedView instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return CustomProperties; } }
		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties; } }

		/// <summary>
		/// Internal, so only CostKind1Row and other code in this assembly can reach the raw
		/// columns; outside code goes through the typed row members.
		/// </summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		internal DataColumn TitleColumn { get { return _columnTitle; } }
		internal DataColumn GroupColumn { get { return _columnGroup; } }
		internal DataColumn TopGroupColumn { get { return _columnTopGroup; } }
		internal DataColumn IsSystematicColumn { get { return _columnIsSystematic; } }
		internal DataColumn ContractorIdColumn { get { return _columnContractorId; } }
		internal DataColumn CostTypeIdColumn { get { return _columnCostTypeId; } }
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>
		/// The explicit interface member forwards to the base row count, so there is no separate
		/// counter to keep in step.
		/// </summary>
		int ITypedView2.Count { get {return base.Count;}}
		#endregion
	}
}
