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
	/// <summary>Typed datatable for the typed view 'ContractPeriodicService1'</summary>
[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
public partial class ContractPeriodicService1TypedView : TypedViewBase<ContractPeriodicService1Row>, ITypedView2, IOwnedDataSerializable
{
	/// <summary>
	/// Column handles cached for fast row access. InitClass fills them on a new table, and
	/// InitMembers fills them again after a clone or a fast deserialization. Until one of those
	/// runs, every row accessor sees null columns.
	/// </summary>
	private DataColumn _columnId;
	private DataColumn _columnServiceDate;
	private DataColumn _columnDescription;
	private DataColumn _columnContractId;
	private DataColumn _columnInsertDate;
	private DataColumn _columnInsertPersonId;
	private DataColumn _columnUpdateDate;
	private DataColumn _columnUpdatePersonId;
	/// <summary>
	/// Field metadata handed back by GetFieldsInfo. It is rebuilt on every init path, never shared
	/// between instances.
	/// </summary>
	private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;

	/// <summary>
	/// Shared by every instance and filled once by the static constructor. Changes made through
	/// CustomProperties affect all tables of this type.
	/// </summary>
	private static Hashtable	_customProperties;
	private static Hashtable	_fieldsCustomProperties;
	/// <summary>
	/// Must match the number of columns created in InitClass and the number of keys added in
	/// SetupCustomPropertyHashtables (8).
	/// </summary>
	private const int AmountOfFields = 8;

	#region Class Constructors

	/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used. </summary>
	static ContractPeriodicService1TypedView()
	{
		// Runs before first use of the type, so both static hashtables exist before any instance
		// or static property reads them.
		SetupCustomPropertyHashtables();
	}
	
	
	/// <summary>CTor</summary>
	public ContractPeriodicService1TypedView():base("ContractPeriodicService1")
	{
		// Builds the column set. Without it the table has no schema, and the row accessors get
		// null columns.
		InitClass();
	}

	/// <summary>Protected CTor for deserialization</summary>
	/// <param name="info"></param>
	/// <param name="context"></param>
	protected ContractPeriodicService1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
	{
		// In every serialization mode the columns arrive already present, so only the cached
		// references have to be pointed at them again.
		InitMembers();
	}
		/// <inheritdoc />
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Null if this instance came through a non-Fast deserialization, since neither init
			// path ran.
			return _fields;
		}

	
	/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
	/// <param name="rowBuilder">Supplied by the .NET Framework.</param>
	/// <returns>the new typed datarow</returns>
	protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new ContractPeriodicService1Row(rowBuilder); }
	#endregion

	/// <summary>
	/// Adds one empty hashtable per field. The keys must be exactly the column names, and
	/// Hashtable.Add throws on a duplicate key, so every name can appear only once.
	/// </summary>
	private static void SetupCustomPropertyHashtables()
	{
		// The type-level table gets no entries, so CustomProperties starts empty.
		_customProperties = new Hashtable();
		_fieldsCustomProperties = new Hashtable();
		Hashtable fieldHashtable;

		// A fresh Hashtable for each field, so no two fields share a properties table.
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Id", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("ServiceDate", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Description", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("ContractId", fieldHashtable);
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
		// Column names must match the keys used in InitMembers and SetupCustomPropertyHashtables,
		// because the cached handles are found again by name.
		base.TableName = "ContractPeriodicService1";
		// Each column's CLR type must match the casts in the row getters, or reading a non-null
		// value throws InvalidCastException.
		_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
		_columnServiceDate = GeneralUtils.CreateTypedDataTableColumn("ServiceDate", "ServiceDate", typeof(System.String), base.Columns);
		_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
		_columnContractId = GeneralUtils.CreateTypedDataTableColumn("ContractId", "ContractId", typeof(System.Int32), base.Columns);
		_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
		_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
		_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
		_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
		// Built after the columns are created. The TypedViewType value must match this view, or
		// the field metadata describes a different view.
		_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ContractPeriodicService1TypedView);
		
		// Called last, so any extension code that runs from it sees a fully built schema.
		OnInitialized();
	}

	/// <summary>Initializes the members, after a clone action.</summary>
	private void InitMembers()
	{
		// A lookup by a missing name returns null instead of throwing. Renaming a column in
		// InitClass without changing it here leaves that handle null.
		_columnId = base.Columns["Id"];
		_columnServiceDate = base.Columns["ServiceDate"];
		_columnDescription = base.Columns["Description"];
		_columnContractId = base.Columns["ContractId"];
		_columnInsertDate = base.Columns["InsertDate"];
		_columnInsertPersonId = base.Columns["InsertPersonId"];
		_columnUpdateDate = base.Columns["UpdateDate"];
		_columnUpdatePersonId = base.Columns["UpdatePersonId"];
		_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ContractPeriodicService1TypedView);
	}

	/// <summary>Clones this instance.</summary>
	/// <returns>A clone of this instance</returns>
	public override DataTable Clone()
	{
		// base.Clone copies the schema but leaves the new object's cached column fields unset.
		ContractPeriodicService1TypedView cloneToReturn = (ContractPeriodicService1TypedView)base.Clone();
		// Rebinds the clone's handles to its own columns. Without this they stay null, and the
		// clone's rows cannot reach their columns.
		cloneToReturn.InitMembers();
		return cloneToReturn;
	}

	/// <summary>Creates a new instance of the DataTable class.</summary>
	/// <returns>a new instance of a datatable with this schema.</returns>
	protected override DataTable CreateInstance()
	{
		// Used by DataTable when it needs a new instance, so the new table goes through InitClass
		// and gets the full typed schema.
		return new ContractPeriodicService1TypedView();
	}
	
	#region Class Property Declarations
	/// <summary>Returns the hashtable with custom property hashtables per field which is in use by the ORMPersistenceInfoProvider object.</summary>
	public static Hashtable CustomProperties {get { return _customProperties;}}
	/// <summary>Returns custom hashtable with custom properties for this typed view</summary>
	[Browsable(false)]
	public virtual Hashtable CustomPropertiesOfType { get { return ContractPeriodicService1TypedView.CustomProperties; } }
	/// <summary>Returns the hashtable with field custom properties hashtables per field which is in use by the ORMPersistenceInfoProvider object.</summary>
	public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
	/// <summary>Returns custom hashtable with field custom properties for this typed view</summary>
	[Browsable(false)]
	public virtual Hashtable FieldsCustomPropertiesOfType { get { return ContractPeriodicService1TypedView.FieldsCustomProperties; } }
		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the typed view field ServiceDate</summary>
		internal DataColumn ServiceDateColumn { get { return _columnServiceDate; } }
		/// <summary>Returns the column object belonging to the typed view field Description</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription; } }
		/// <summary>Returns the column object belonging to the typed view field ContractId</summary>
		internal DataColumn ContractIdColumn { get { return _columnContractId; } }
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>
		/// Explicit interface member: the count is reached only through an ITypedView2 reference,
		/// and it returns the base row count.
		/// </summary>
		int ITypedView2.Count {get { return base.Count; }} 
		#endregion
}
	/// <summary>Typed datarow for the typed datatable ContractPeriodicService1</summary>
/// <remarks>Typed datarow for the typed datatable 'ContractPeriodicService1'</remarks>
public partial class ContractPeriodicService1Row : System.Data.DataRow		
{
	/// <summary>
	/// Bound to the owning table at construction, and every accessor below reads its column
	/// handles.
	/// </summary>
	private ContractPeriodicService1TypedView _parent;
	
	/// <summary>CTor</summary>
	/// <param name="rowBuilder"></param>
	protected internal ContractPeriodicService1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
	{
		// Assumes the row was made by ContractPeriodicService1TypedView.NewRowFromBuilder. Any
		// other table makes this cast throw.
		_parent = (ContractPeriodicService1TypedView)this.Table;
	}
	
	#region Class Property Declarations
	/// <summary>Gets or sets the value of field Id. </summary>
	public System.Int32 Id
	{
		// A NULL Id reads as 0, the same as a stored 0. Use IsIdNull to tell them apart.
		get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
		set {this[_parent.IdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field Id is NULL, false otherwise. </summary>
	public System.Boolean IsIdNull()
	{
		return IsNull(_parent.IdColumn);
	}
	/// <summary>Sets the value of field Id to DBNull.Value. </summary>
	public void SetIdNull()
	{
		// Stores DBNull, so IsIdNull returns true and the getter returns 0.
		this[_parent.IdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field ServiceDate. </summary>
	public System.String ServiceDate
	{
		// ServiceDate is a string column. No date check or conversion is done, and a NULL reads as
		// the String default.
		get { return IsServiceDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ServiceDateColumn]; }
		set {this[_parent.ServiceDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field ServiceDate is NULL, false otherwise. </summary>
	public System.Boolean IsServiceDateNull()
	{
		return IsNull(_parent.ServiceDateColumn);
	}
	/// <summary>Sets the value of field ServiceDate to DBNull.Value. </summary>
	public void SetServiceDateNull()
	{
		this[_parent.ServiceDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field Description. </summary>
	public System.String Description
	{
		// A NULL Description reads as the String default, not DBNull. Check IsDescriptionNull to
		// see whether a value is really stored.
		get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
		set {this[_parent.DescriptionColumn] = value; }
	}
	/// <summary>Returns true if the value of Field Description is NULL, false otherwise. </summary>
	public System.Boolean IsDescriptionNull()
	{
		return IsNull(_parent.DescriptionColumn);
	}
	/// <summary>Sets the value of field Description to DBNull.Value. </summary>
	public void SetDescriptionNull()
	{
		this[_parent.DescriptionColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field ContractId. </summary>
	public System.Int32 ContractId
	{
		// A NULL ContractId reads as 0. A service with no contract link looks the same as one
		// linked to contract 0.
		get { return IsContractIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractIdColumn]; }
		set {this[_parent.ContractIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field ContractId is NULL, false otherwise. </summary>
	public System.Boolean IsContractIdNull()
	{
		return IsNull(_parent.ContractIdColumn);
	}
	/// <summary>Sets the value of field ContractId to DBNull.Value. </summary>
	public void SetContractIdNull()
	{
		// After this the row has no contract link, but ContractId still returns 0 instead of
		// signalling the blank.
		this[_parent.ContractIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field InsertDate. </summary>
	public System.String InsertDate
	{
		// A NULL InsertDate reads as the String default.
		get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
		set {this[_parent.InsertDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field InsertDate is NULL, false otherwise. </summary>
	public System.Boolean IsInsertDateNull()
	{
		return IsNull(_parent.InsertDateColumn);
	}
	/// <summary>Sets the value of field InsertDate to DBNull.Value. </summary>
	public void SetInsertDateNull()
	{
		this[_parent.InsertDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field InsertPersonId. </summary>
	public System.Int32 InsertPersonId
	{
		// A NULL InsertPersonId reads as 0.
		get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
		set {this[_parent.InsertPersonIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field InsertPersonId is NULL, false otherwise. </summary>
	public System.Boolean IsInsertPersonIdNull()
	{
		return IsNull(_parent.InsertPersonIdColumn);
	}
	/// <summary>Sets the value of field InsertPersonId to DBNull.Value. </summary>
	public void SetInsertPersonIdNull()
	{
		this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field UpdateDate. </summary>
	public System.String UpdateDate
	{
		// A NULL UpdateDate reads as the String default.
		get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
		set {this[_parent.UpdateDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field UpdateDate is NULL, false otherwise. </summary>
	public System.Boolean IsUpdateDateNull()
	{
		return IsNull(_parent.UpdateDateColumn);
	}
	/// <summary>Sets the value of field UpdateDate to DBNull.Value. </summary>
	public void SetUpdateDateNull()
	{
		this[_parent.UpdateDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field UpdatePersonId. </summary>
	public System.Int32 UpdatePersonId
	{
		// A NULL UpdatePersonId reads as 0.
		get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
		set {this[_parent.UpdatePersonIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field UpdatePersonId is NULL, false otherwise. </summary>
	public System.Boolean IsUpdatePersonIdNull()
	{
		return IsNull(_parent.UpdatePersonIdColumn);
	}
	/// <summary>Sets the value of field UpdatePersonId to DBNull.Value. </summary>
	public void SetUpdatePersonIdNull()
	{
		this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
	}
	#endregion
}
}
