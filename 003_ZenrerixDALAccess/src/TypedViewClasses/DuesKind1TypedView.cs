using System;
using System.Data;
using System.Xml.Schema;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.Collections;
using System.Runtime.CompilerServices;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.TypedViewClasses;
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>
	///		Strongly Typed DataTable.<br/><br/>
	/// </summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class DuesKind1TypedView : TypedViewBase<DuesKind1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnGroup;
		private DataColumn _columnTopGroup;
		private DataColumn _columnIsSystematic;
		private DataColumn _columnHavePenalty;
		private DataColumn _columnDuesTypeId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// This must equal the number of columns created in InitClass and the number of keys added
		/// in SetupCustomPropertyHashtables (11).
		/// </summary>
		private const int AmountOfFields = 11;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static DuesKind1TypedView()
		{
			// The static tables are filled once per type, before any instance exists, and are
			// shared by every instance.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public DuesKind1TypedView() : base("DuesKind1")
		{
			InitClass();
		}
		
		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected DuesKind1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// When the base has restored the table through standard serialization, only the column
			// fields need rebinding. Under any other setting InitMembers is skipped here, so the
			// column properties stay null until something else binds them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the column object belonging to the TypedView field Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle;}}
		/// <summary>Returns the column object belonging to the TypedView field Group</summary>
		internal DataColumn GroupColumn { get { return _columnGroup;}}
		/// <summary>Returns the column object belonging to the TypedView field TopGroup</summary>
		internal DataColumn TopGroupColumn { get { return _columnTopGroup;}}
		/// <summary>Returns the column object belonging to the TypedView field IsSystematic</summary>
		internal DataColumn IsSystematicColumn { get { return _columnIsSystematic;}}
		/// <summary>Returns the column object belonging to the TypedView field HavePenalty</summary>
		internal DataColumn HavePenaltyColumn { get { return _columnHavePenalty;}}
		/// <summary>Returns the column object belonging to the TypedView field DuesTypeId</summary>
		internal DataColumn DuesTypeIdColumn { get { return _columnDuesTypeId;}}
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}

		/// <summary>
		/// Explicit implementation, so the interface count is the row count of the base table.
		/// </summary>
		int ITypedView2.Count { get { return base.Count;}}
		
		/// <summary>Fills the hashtables for the custom properties and field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Every field gets its own empty table; keys are the property names, and adding the
			// same name twice would throw ArgumentException.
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
			_fieldsCustomProperties.Add("HavePenalty", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the columns and other members.</summary>
		protected override void InitClass()
		{
			// Column names here must match the keys used in InitMembers, or rebinding after clone
			// or deserialization returns null columns.
			TableName = "DuesKind1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
			_columnGroup = GeneralUtils.CreateTypedDataTableColumn("Group", "Group", typeof(System.String), base.Columns);
			_columnTopGroup = GeneralUtils.CreateTypedDataTableColumn("TopGroup", "TopGroup", typeof(System.String), base.Columns);
			_columnIsSystematic = GeneralUtils.CreateTypedDataTableColumn("IsSystematic", "IsSystematic", typeof(System.Boolean), base.Columns);
			_columnHavePenalty = GeneralUtils.CreateTypedDataTableColumn("HavePenalty", "HavePenalty", typeof(System.Boolean), base.Columns);
			_columnDuesTypeId = GeneralUtils.CreateTypedDataTableColumn("DuesTypeId", "DuesTypeId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);	
			// Field info is built from the factory for this view type, so it must list the same
			// fields as the columns above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesKind1TypedView);
			// Initialization hooks run only after all columns and fields exist.
			OnInitialized();
		}

		/// <summary>Initializes the member variables</summary>
		private void InitMembers()
		{
			// Columns already exist in the collection after cloning or deserialization; this only
			// rebinds the fields by name and returns null for any name that is absent.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnGroup = base.Columns["Group"];
			_columnTopGroup = base.Columns["TopGroup"];
			_columnIsSystematic = base.Columns["IsSystematic"];
			_columnHavePenalty = base.Columns["HavePenalty"];
			_columnDuesTypeId = base.Columns["DuesTypeId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesKind1TypedView);
		}

		/// <summary>Clones the datatable's data, including resetting the locale.</summary>
		/// <returns></returns>
		public override DataTable Clone()
		{
			// The base clone copies the schema but not these private fields, so they must be
			// rebound before any row accessor is used.
			DuesKind1TypedView cloneToReturn = (DuesKind1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Returning this type makes the base clone and copy produce DuesKind1TypedView, which
			// the cast in Clone depends on.
			return new DuesKind1TypedView();
		}
		
		/// <summary>Gets a hashtable with custom properties. The value of the property is stored with a key which has the same name as the property.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Retrieves the custom properties collection of the type this instance belongs to.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}

		/// <summary>Gets a hashtable with the object array containing the visible state of all fields. All fields are stored with a key which has the same name as the property.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Retrieves the field custom properties collection of the type this instance belongs to.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}
		
		
		/// <summary>
		/// Returns the current IEntityFields2 implementation related to this TypedView.
		/// </summary>
		/// <returns>IEntityFields2</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>
		/// Creates a new DataRow
		/// </summary>
		/// <param name="rowBuilder">DataRow Builder</param>
		/// <returns>New DataRow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Each new row caches this table as its parent, so the columns must be set up before
			// any row is created.
			return new DuesKind1Row(rowBuilder);
		}
	}
}
