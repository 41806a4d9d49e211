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
	/// <summary>Typed datatable for the view 'PersonUnit1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PersonUnit1TypedView : TypedViewBase<PersonUnit1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Each column field is bound twice: InitClass creates it, and InitMembers looks it up
		/// again by name. A column added here needs both places updated, plus a row accessor.
		/// </summary>
		private global::System.Data.DataColumn _columnId;
		private global::System.Data.DataColumn _columnPersonId;
		private global::System.Data.DataColumn _columnUnitId_;
		private global::System.Data.DataColumn _columnGroupId_;
		private global::System.Data.DataColumn _columnIsOwner;
		private global::System.Data.DataColumn _columnPersonCount;
		private global::System.Data.DataColumn _columnActive;
		private global::System.Data.DataColumn _columnEntryDate;
		private global::System.Data.DataColumn _columnEndDate;
		private global::System.Data.DataColumn _columnOwnerId;
		private global::System.Data.DataColumn _columnRealState;
		private global::System.Data.DataColumn _columnPortion;
		private global::System.Data.DataColumn _columnUnitIdnew;
		private global::System.Data.DataColumn _columnInsertDate;
		private global::System.Data.DataColumn _columnInsertPersonId;
		private global::System.Data.DataColumn _columnUpdateDate;
		private global::System.Data.DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;

		/// <summary>
		/// Shared by every instance. It is filled once, in the static constructor, and nothing
		/// shown adds to it, so it stays empty.
		/// </summary>
		private static Hashtable	_customProperties;
		/// <summary>
		/// Maps each field name to its own Hashtable of name-value pairs. The keys are the column
		/// names used in InitClass.
		/// </summary>
		private static Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// This equals the number of column fields declared above: 17. Keep it in step if a column
		/// is added or removed.
		/// </summary>
		private const int AmountOfFields = 17;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is created.</summary>
		static PersonUnit1TypedView()
		{
			// Both hashtables are built before the first instance is created, so the static
			// accessors never return null once the type is in use.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public PersonUnit1TypedView():base("PersonUnit1")
		{
			// InitClass creates all 17 columns and the fields object. Row accessors read the
			// column fields, so no row is usable until this has run.
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected PersonUnit1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The column fields are rebound from the deserialized Columns only when no
			// serialization optimization is active. With any other setting, this constructor
			// leaves them unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// The deserialized columns already exist, so they are looked up by name rather
				// than created again.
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
			// Every row this table builds is a PersonUnit1Row. The row constructor relies on this,
			// because it casts its Table back to this type.
			return new PersonUnit1Row(rowBuilder);
		}
	

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Stays an empty table. It is kept so that CustomPropertiesOfType has a non-null value
			// to return.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once in
			// this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsOwner", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonCount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EntryDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EndDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("OwnerId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RealState", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Portion", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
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
			// The table name must stay "PersonUnit1". The same name is passed to the base
			// constructor.
			TableName = "PersonUnit1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			// UnitId_ is held as text, unlike UnitIdnew, which is an Int32.
			_columnUnitId_ = GeneralUtils.CreateTypedDataTableColumn("UnitId_", "UnitId_", typeof(System.String), base.Columns);
			_columnGroupId_ = GeneralUtils.CreateTypedDataTableColumn("GroupId_", "GroupId_", typeof(System.Int32), base.Columns);
			_columnIsOwner = GeneralUtils.CreateTypedDataTableColumn("IsOwner", "IsOwner", typeof(System.Boolean), base.Columns);
			_columnPersonCount = GeneralUtils.CreateTypedDataTableColumn("PersonCount", "PersonCount", typeof(System.Int32), base.Columns);
			_columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", "Active", typeof(System.Boolean), base.Columns);
			// The dates in this view are strings, not DateTime. Sorting or comparing them is text
			// comparison, so order is only correct when every value uses one fixed-width format.
			_columnEntryDate = GeneralUtils.CreateTypedDataTableColumn("EntryDate", "EntryDate", typeof(System.String), base.Columns);
			_columnEndDate = GeneralUtils.CreateTypedDataTableColumn("EndDate", "EndDate", typeof(System.String), base.Columns);
			_columnOwnerId = GeneralUtils.CreateTypedDataTableColumn("OwnerId", "OwnerId", typeof(System.Int32), base.Columns);
			_columnRealState = GeneralUtils.CreateTypedDataTableColumn("RealState", "RealState", typeof(System.String), base.Columns);
			// Portion is Int16, so values must fit in -32768 to 32767.
			_columnPortion = GeneralUtils.CreateTypedDataTableColumn("Portion", "Portion", typeof(System.Int16), base.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", "UnitIdnew", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// The fields object is created per instance from the factory, not shared between
			// tables.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonUnit1TypedView);
			// Runs after every column exists, so any code hooked to it can rely on the column
			// fields.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Looked up by name: a name that differs from the one in InitClass leaves the field
			// null, and the matching row accessor then fails.
			_columnId = base.Columns["Id"];
			_columnPersonId = base.Columns["PersonId"];
			_columnUnitId_ = base.Columns["UnitId_"];
			_columnGroupId_ = base.Columns["GroupId_"];
			_columnIsOwner = base.Columns["IsOwner"];
			_columnPersonCount = base.Columns["PersonCount"];
			_columnActive = base.Columns["Active"];
			_columnEntryDate = base.Columns["EntryDate"];
			_columnEndDate = base.Columns["EndDate"];
			_columnOwnerId = base.Columns["OwnerId"];
			_columnRealState = base.Columns["RealState"];
			_columnPortion = base.Columns["Portion"];
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			
			// Rebuilt here as well, because a clone or a deserialized table does not pass through
			// InitClass.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonUnit1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The clone gets its own Columns collection. Its column fields must point at those
			// columns, not at this table's.
			PersonUnit1TypedView cloneToReturn = (PersonUnit1TypedView)base.Clone();
			// Without this call, rows of the clone would read and write through column fields that
			// do not belong to the clone.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance() 
		{
			// The new instance runs the public constructor, so it gets a full set of columns from
			// InitClass.
			return new PersonUnit1TypedView();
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
			// Returns the static table, so every instance shares the same, empty, hashtable.
			get { return PersonUnit1TypedView.CustomProperties; }
		}

		/// <summary>Retrieves the custom properties for the fields of this typed view. The returned IDictionary instance is 
		/// a hashtable with per fieldname (string) a hashtable of name-value pairs.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			// Shared by all instances. A change made through one instance is seen by all of them.
			get { return PersonUnit1TypedView.FieldsCustomProperties; }
		}

		#endregion
		
		#region Class Property Declarations
		
		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UnitId_</summary>
		internal DataColumn UnitId_Column { get { return _columnUnitId_; } }
		/// <summary>Returns the column object belonging to the TypedView field GroupId_</summary>
		internal DataColumn GroupId_Column { get { return _columnGroupId_; } }
		/// <summary>Returns the column object belonging to the TypedView field IsOwner</summary>
		internal DataColumn IsOwnerColumn { get { return _columnIsOwner; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonCount</summary>
		internal DataColumn PersonCountColumn { get { return _columnPersonCount; } }
		/// <summary>Returns the column object belonging to the TypedView field Active</summary>
		internal DataColumn ActiveColumn { get { return _columnActive; } }
		/// <summary>Returns the column object belonging to the TypedView field EntryDate</summary>
		internal DataColumn EntryDateColumn { get { return _columnEntryDate; } }
		/// <summary>Returns the column object belonging to the TypedView field EndDate</summary>
		internal DataColumn EndDateColumn { get { return _columnEndDate; } }
		/// <summary>Returns the column object belonging to the TypedView field OwnerId</summary>
		internal DataColumn OwnerIdColumn { get { return _columnOwnerId; } }
		/// <summary>Returns the column object belonging to the TypedView field RealState</summary>
		internal DataColumn RealStateColumn { get { return _columnRealState; } }
		/// <summary>Returns the column object belonging to the TypedView field Portion</summary>
		internal DataColumn PortionColumn { get { return _columnPortion; } }
		/// <summary>Returns the column object belonging to the TypedView field UnitIdnew</summary>
		internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// This is an explicit interface implementation. It is reachable only through an
		/// ITypedView2 reference, and it returns the row count of the base table.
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
