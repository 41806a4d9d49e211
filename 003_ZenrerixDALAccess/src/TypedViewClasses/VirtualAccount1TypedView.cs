using System;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using System.Xml.Serialization;
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'VirtualAccount1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), System.ComponentModel.ToolboxItem(true), System.ComponentModel.DesignTimeVisible(true)]
	public class VirtualAccount1TypedView : TypedViewBase<VirtualAccount1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Column handles are cached here so the row accessors avoid a name lookup on every read.
		/// They are set in InitClass for new tables and in InitMembers for deserialized or cloned
		/// ones.
		/// </summary>
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnTitle;
		private System.Data.DataColumn _columnDescription;
		private System.Data.DataColumn _columnActive;
		private System.Data.DataColumn _columnInitialAmount;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Matches the nine columns created in InitClass and the nine keys added in
		/// SetupCustomPropertyHashtables. Keep all three in step when a field is added or removed.
		/// </summary>
		private const int AmountOfFields = 9;

		#region Class Constructor

		/// <summary>
		/// Runs once per type, before the first instance or static member is used. CustomProperties
		/// and FieldsCustomProperties are therefore never null when read.
		/// </summary>
		static VirtualAccount1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="VirtualAccount1TypedView"/> class.</summary>
		public VirtualAccount1TypedView()
			: base("VirtualAccount1")
		{
			// Builds the nine columns and the fields object. Without this call the column handles
			// stay null and every row accessor fails.
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="VirtualAccount1TypedView"/> class.</summary>
		/// <param name="info">Serialization info.</param>
		/// <param name="context">Streaming context.</param>
		protected VirtualAccount1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only with no serialization optimization are the column fields re-bound here, by
			// name, to the columns restored by the base constructor. With any other setting this
			// constructor leaves them unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		#endregion

		/// <summary> Gets the fields information.</summary>
		/// <returns></returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// This is the object InitClass or InitMembers built for this view type. It is null
			// only if neither has run on this instance.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">DataRow builder object to use when creating the row </param>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// Every row a fill creates is a VirtualAccount1Row. The row constructor relies on this
			// table being a VirtualAccount1TypedView.
			return new VirtualAccount1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// The table-level hashtable stays empty. Each field gets its own empty hashtable,
			// keyed by the field name.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once in
			// this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InitialAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		#region Class Property Declarations
		/// <summary>Returns the custom properties defined for this class in a Hashtable instance.</summary>
		public static System.Collections.Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>Returns the custom properties defined for the fields in this typed class, in a hashtable. One hashtable per field, the field name is used as the key. </summary>
		/// <remarks>Only contains entries for fields with custom properties.</remarks> 
		public static System.Collections.Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		#endregion

		/// <summary>Returns the custom properties defined for this instance of this object type in a Hashtable instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return VirtualAccount1TypedView.CustomProperties;}}

		/// <summary>Returns the custom properties defined for this instance of this object type's fields, in a hashtable. One hashtable per field, the field name is used as the key. </summary>
		/// <remarks>Only contains entries for fields with custom properties.</remarks> 
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return VirtualAccount1TypedView.FieldsCustomProperties;}}

		#region Class Property Declarations
		/// <summary>Returns the datacolumn which stores the data for field 'Id'.</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the datacolumn which stores the data for field 'Title'.</summary>
		internal DataColumn TitleColumn { get { return _columnTitle;}}
		/// <summary>Returns the datacolumn which stores the data for field 'Description'.</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription;}}
		/// <summary>Returns the datacolumn which stores the data for field 'Active'.</summary>
		internal DataColumn ActiveColumn { get { return _columnActive;}}
		/// <summary>Returns the datacolumn which stores the data for field 'InitialAmount'.</summary>
		internal DataColumn InitialAmountColumn { get { return _columnInitialAmount;}}
		/// <summary>Returns the datacolumn which stores the data for field 'InsertDate'.</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the datacolumn which stores the data for field 'InsertPersonId'.</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the datacolumn which stores the data for field 'UpdateDate'.</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the datacolumn which stores the data for field 'UpdatePersonId'.</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		#endregion
	
		#region Custom Methods

		/// <summary> Initializes the class members</summary>
		protected override void InitClass()
		{
			#region Init of datatable
			// The columns are added in this order. It matches the order of the fields declared
			// above and the keys in InitMembers.
			TableName = "VirtualAccount1";
			// Both name arguments are the same here. InitMembers looks columns up by this name, so
			// renaming one side alone breaks deserialization and Clone.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), this.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), this.Columns);
			_columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", @"Active", typeof(System.Boolean), this.Columns);
			// Stored as Double, so amounts are binary floating point. For example, 0.1 + 0.2 reads
			// back as 0.30000000000000004, not 0.3.
			_columnInitialAmount = GeneralUtils.CreateTypedDataTableColumn("InitialAmount", @"InitialAmount", typeof(System.Double), this.Columns);
			// The audit dates are typed as String, so no date parsing or validation happens in
			// this table.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// Built anew for each instance rather than shared, so each table holds its own fields
			// object.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccount1TypedView);
			// Called only after every column and the fields object exist, so handlers see a fully
			// built table.
			OnInitialized();
			#endregion
		}

		/// <summary> Initializes the class members</summary>
		private void InitMembers()
		{
			#region Init of datatable
			// A column name missing from Columns yields null here rather than an exception. The
			// failure then surfaces later, in the row accessors.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnDescription = base.Columns["Description"];
			_columnActive = base.Columns["Active"];
			_columnInitialAmount = base.Columns["InitialAmount"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccount1TypedView);
			#endregion
		}
	
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone copies the schema, but the cached column fields would still be unset.
			// InitMembers re-binds them to the clone's own columns, not this table's.
			VirtualAccount1TypedView cloneToReturn = (VirtualAccount1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable calls this when it needs a fresh table of the same type. Returning the
			// typed class keeps the columns and the row type intact.
			return new VirtualAccount1TypedView();
		}
		#endregion
	}
	
	/// <summary>Typed datarow for the view 'VirtualAccount1'.<br/><br/></summary>
	public class VirtualAccount1Row : DataRow
	{
		/// <summary>
		/// Fixed at construction. A row is never moved to another table, so this reference stays
		/// valid for the row's lifetime.
		/// </summary>
		private VirtualAccount1TypedView _parent;

		#region Class Constructor

		/// <summary>Initializes a new instance of the <see cref="VirtualAccount1Row"/> class.</summary>
		/// <param name="rowBuilder">Row builder.</param>
		protected internal VirtualAccount1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast throws InvalidCastException if the row is built for any table other than a
			// VirtualAccount1TypedView.
			_parent = ((VirtualAccount1TypedView)(this.Table));
		
		}
		#endregion


		#region Class Property Declarations

		/// <summary>Gets / sets value of 'Id' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default, 0, the same as a stored 0. Use IsIdNull to
			// tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Checks if value of 'Id' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of 'Id' to NULL.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'Title' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.String Title
		{
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Checks if value of 'Title' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsTitleNull() { return IsNull(_parent.TitleColumn); }
		/// <summary>Sets the value of 'Title' to NULL.</summary>
		public void SetTitleNull() { this[_parent.TitleColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'Description' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.String Description
		{
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}

		/// <summary>Checks if value of 'Description' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsDescriptionNull() { return IsNull(_parent.DescriptionColumn); }
		/// <summary>Sets the value of 'Description' to NULL.</summary>
		public void SetDescriptionNull() { this[_parent.DescriptionColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'Active' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Boolean Active
		{
			// A NULL Active reads as false, the same as a stored false. Check IsActiveNull when
			// NULL must mean "unknown".
			get { return IsActiveNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}

		/// <summary>Checks if value of 'Active' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsActiveNull() { return IsNull(_parent.ActiveColumn); }
		/// <summary>Sets the value of 'Active' to NULL.</summary>
		public void SetActiveNull() { this[_parent.ActiveColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'InitialAmount' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Double InitialAmount
		{
			// A NULL InitialAmount reads as 0.0. Only IsInitialAmountNull separates a missing
			// amount from a zero amount.
			get { return IsInitialAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.InitialAmountColumn]; }
			set { this[_parent.InitialAmountColumn] = value; }
		}

		/// <summary>Checks if value of 'InitialAmount' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsInitialAmountNull() { return IsNull(_parent.InitialAmountColumn); }
		/// <summary>Sets the value of 'InitialAmount' to NULL.</summary>
		public void SetInitialAmountNull() { this[_parent.InitialAmountColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'InsertDate' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks if value of 'InsertDate' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of 'InsertDate' to NULL.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'InsertPersonId' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL person id reads as 0. A 0 here does not by itself show that the column is
			// NULL.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks if value of 'InsertPersonId' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of 'InsertPersonId' to NULL.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'UpdateDate' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks if value of 'UpdateDate' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of 'UpdateDate' to NULL.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'UpdatePersonId' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks if value of 'UpdatePersonId' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of 'UpdatePersonId' to NULL.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
