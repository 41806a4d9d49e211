using System;
using System.Data;
using System.Collections;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.ComponentModel.Design;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datatable for the typed view 'ContractType1'</summary>
[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
public partial class ContractType1TypedView : TypedViewBase<ContractType1Row>, ITypedView2, IOwnedDataSerializable
{
	/// <summary>
	/// Cached column handles. They are reset by InitClass, or by InitMembers after a clone or a
	/// Fast deserialization.
	/// </summary>
	private DataColumn _columnId;
	private DataColumn _columnTitle;
	private DataColumn _columnMandatory;
	private DataColumn _columnHaveReminder;
	private DataColumn _columnCostKindId;
	private DataColumn _columnInsertDate;
	private DataColumn _columnInsertPersonId;
	private DataColumn _columnUpdateDate;
	private DataColumn _columnUpdatePersonId;
	private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;

	private static Hashtable	_customProperties;
	private static Hashtable	_fieldsCustomProperties;
	/// <summary>
	/// Must match the nine columns in InitClass and the nine keys in SetupCustomPropertyHashtables.
	/// </summary>
	private const int AmountOfFields = 9;

	#region Class Constructors

	/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used. </summary>
	static ContractType1TypedView()
	{
		SetupCustomPropertyHashtables();
	}
	
	
	/// <summary>CTor</summary>
	public ContractType1TypedView():base("ContractType1")
	{
		InitClass();
	}

	/// <summary>Protected CTor for deserialization</summary>
	/// <param name="info"></param>
	/// <param name="context"></param>
	protected ContractType1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
	{
		// In every serialization mode the columns arrive already present, so only the cached
		// references have to be pointed at them again.
		InitMembers();
	}
		/// <inheritdoc />
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

	
	/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
	/// <param name="rowBuilder">Supplied by the .NET Framework.</param>
	/// <returns>the new typed datarow</returns>
	protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new ContractType1Row(rowBuilder); }
	#endregion

	/// <summary>
	/// One empty table per field, keyed by column name. A duplicate name would make Hashtable.Add
	/// throw inside the static constructor, and the type could then not be used at all.
	/// </summary>
	private static void SetupCustomPropertyHashtables()
	{
		_customProperties = new Hashtable();
		_fieldsCustomProperties = new Hashtable();
		Hashtable fieldHashtable;

		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Id", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Title", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Mandatory", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("HaveReminder", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
	}

	/// <summary>Inits this typed datatable with its structure.</summary>
	protected override void InitClass()
	{
		base.TableName = "ContractType1";
		_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
		_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
		// Mandatory and HaveReminder are Boolean columns. The row type reads a NULL in them as
		// false.
		_columnMandatory = GeneralUtils.CreateTypedDataTableColumn("Mandatory", "Mandatory", typeof(System.Boolean), base.Columns);
		_columnHaveReminder = GeneralUtils.CreateTypedDataTableColumn("HaveReminder", "HaveReminder", typeof(System.Boolean), base.Columns);
		// CostKindId is Int32, and its row getter returns 0 for NULL.
		_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(System.Int32), base.Columns);
		_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
		_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
		_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
		_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
		// The TypedViewType value must be the one for ContractType1, so the field metadata matches
		// these columns.
		_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ContractType1TypedView);
		
		OnInitialized();
	}

	/// <summary>Initializes the members, after a clone action.</summary>
	private void InitMembers()
	{
		// Name lookups must match InitClass exactly. A missing name leaves that handle null
		// instead of throwing.
		_columnId = base.Columns["Id"];
		_columnTitle = base.Columns["Title"];
		_columnMandatory = base.Columns["Mandatory"];
		_columnHaveReminder = base.Columns["HaveReminder"];
		_columnCostKindId = base.Columns["CostKindId"];
		_columnInsertDate = base.Columns["InsertDate"];
		_columnInsertPersonId = base.Columns["InsertPersonId"];
		_columnUpdateDate = base.Columns["UpdateDate"];
		_columnUpdatePersonId = base.Columns["UpdatePersonId"];
		_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ContractType1TypedView);
	}

	/// <summary>Clones this instance.</summary>
	/// <returns>A clone of this instance</returns>
	public override DataTable Clone()
	{
		ContractType1TypedView cloneToReturn = (ContractType1TypedView)base.Clone();
		// The clone gets its own handles. Without this call its rows would have null column
		// handles.
		cloneToReturn.InitMembers();
		return cloneToReturn;
	}

	/// <summary>Creates a new instance of the DataTable class.</summary>
	/// <returns>a new instance of a datatable with this schema.</returns>
	protected override DataTable CreateInstance()
	{
		return new ContractType1TypedView();
	}
	
	#region Class Property Declarations
	/// <summary>Returns the hashtable with custom property hashtables per field which is in use by the ORMPersistenceInfoProvider object.</summary>
	public static Hashtable CustomProperties {get { return _customProperties;}}
	/// <summary>Returns custom hashtable with custom properties for this typed view</summary>
	[Browsable(false)]
	public virtual Hashtable CustomPropertiesOfType { get { return ContractType1TypedView.CustomProperties; } }
	/// <summary>Returns the hashtable with field custom properties hashtables per field which is in use by the ORMPersistenceInfoProvider object.</summary>
	public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
	/// <summary>Returns custom hashtable with field custom properties for this typed view</summary>
	[Browsable(false)]
	public virtual Hashtable FieldsCustomPropertiesOfType { get { return ContractType1TypedView.FieldsCustomProperties; } }
		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the typed view field Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle; } }
		/// <summary>Returns the column object belonging to the typed view field Mandatory</summary>
		internal DataColumn MandatoryColumn { get { return _columnMandatory; } }
		/// <summary>Returns the column object belonging to the typed view field HaveReminder</summary>
		internal DataColumn HaveReminderColumn { get { return _columnHaveReminder; } }
		/// <summary>Returns the column object belonging to the typed view field CostKindId</summary>
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId; } }
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>
		/// Reached only through ITypedView2. It returns the base row count.
		/// </summary>
		int ITypedView2.Count {get { return base.Count; }} 
		#endregion
}
}
