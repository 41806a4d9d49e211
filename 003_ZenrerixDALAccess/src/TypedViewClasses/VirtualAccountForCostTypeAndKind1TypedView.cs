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
	/// <summary>Typed datatable for the view 'VirtualAccountForCostTypeAndKind1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), System.ComponentModel.ToolboxItem(true), System.ComponentModel.DesignTimeVisible(true)]
	public class VirtualAccountForCostTypeAndKind1TypedView : TypedViewBase<VirtualAccountForCostTypeAndKind1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Column handles are cached so the row accessors avoid name lookups. InitClass sets them
		/// for new tables, and InitMembers sets them after deserialization or Clone.
		/// </summary>
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnActive;
		private System.Data.DataColumn _columnVirtualAccountId;
		private System.Data.DataColumn _columnCostTypeId;
		private System.Data.DataColumn _columnCostKindId;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Equals the nine columns in InitClass and the nine keys in SetupCustomPropertyHashtables.
		/// Change all three together.
		/// </summary>
		private const int AmountOfFields = 9;

		#region Class Constructor

		/// <summary>
		/// Runs once per type, before first use, so both static hashtables are set before any
		/// instance exists.
		/// </summary>
		static VirtualAccountForCostTypeAndKind1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="VirtualAccountForCostTypeAndKind1TypedView"/> class.</summary>
		public VirtualAccountForCostTypeAndKind1TypedView()
			: base("VirtualAccountForCostTypeAndKind1")
		{
			// Creates the columns and the fields object. Skipping it leaves the column handles
			// null and the rows unusable.
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="VirtualAccountForCostTypeAndKind1TypedView"/> class.</summary>
		/// <param name="info">Serialization info.</param>
		/// <param name="context">Streaming context.</param>
		protected VirtualAccountForCostTypeAndKind1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only without serialization optimization are the column fields re-bound by name to
			// the columns the base constructor restored. Otherwise this constructor does not set
			// them.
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
			// This is the object created in InitClass or InitMembers. It is null if neither has
			// run.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">DataRow builder object to use when creating the row </param>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// Every filled row is a VirtualAccountForCostTypeAndKind1Row. Its constructor casts
			// its table back to this type.
			return new VirtualAccountForCostTypeAndKind1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// The type-level table stays empty. Each field gets its own empty hashtable keyed by
			// field name.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws ArgumentException on a repeated key, so field names must be
			// unique in this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("VirtualAccountId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostTypeId", fieldHashtable);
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

		#region Class Property Declarations
		/// <summary>Returns the custom properties defined for this class in a Hashtable instance.</summary>
		public static System.Collections.Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>Returns the custom properties defined for the fields in this typed class, in a hashtable. One hashtable per field, the field name is used as the key. </summary>
		/// <remarks>Only contains entries for fields with custom properties.</remarks> 
		public static System.Collections.Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		#endregion

		/// <summary>Returns the custom properties defined for this instance of this object type in a Hashtable instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return VirtualAccountForCostTypeAndKind1TypedView.CustomProperties;}}

		/// <summary>Returns the custom properties defined for this instance of this object type's fields, in a hashtable. One hashtable per field, the field name is used as the key. </summary>
		/// <remarks>Only contains entries for fields with custom properties.</remarks> 
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return VirtualAccountForCostTypeAndKind1TypedView.FieldsCustomProperties;}}

		#region Class Property Declarations
		/// <summary>Returns the datacolumn which stores the data for field 'Id'.</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the datacolumn which stores the data for field 'Active'.</summary>
		internal DataColumn ActiveColumn { get { return _columnActive;}}
		/// <summary>Returns the datacolumn which stores the data for field 'VirtualAccountId'.</summary>
		internal DataColumn VirtualAccountIdColumn { get { return _columnVirtualAccountId;}}
		/// <summary>Returns the datacolumn which stores the data for field 'CostTypeId'.</summary>
		internal DataColumn CostTypeIdColumn { get { return _columnCostTypeId;}}
		/// <summary>Returns the datacolumn which stores the data for field 'CostKindId'.</summary>
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId;}}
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
			// The column order here matches the field declarations and the lookups in InitMembers.
			TableName = "VirtualAccountForCostTypeAndKind1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", @"Active", typeof(System.Boolean), this.Columns);
			// VirtualAccountId, CostTypeId and CostKindId are plain Int32 columns. No relation or
			// constraint to other tables is set up here.
			_columnVirtualAccountId = GeneralUtils.CreateTypedDataTableColumn("VirtualAccountId", @"VirtualAccountId", typeof(System.Int32), this.Columns);
			_columnCostTypeId = GeneralUtils.CreateTypedDataTableColumn("CostTypeId", @"CostTypeId", typeof(System.Int32), this.Columns);
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", @"CostKindId", typeof(System.Int32), this.Columns);
			// The audit dates are kept as strings, with no parsing into DateTime.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// Created per instance, not shared between tables.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccountForCostTypeAndKind1TypedView);
			// Raised only once all nine columns and the fields object are in place.
			OnInitialized();
			#endregion
		}

		/// <summary> Initializes the class members</summary>
		private void InitMembers()
		{
			#region Init of datatable
			// Lookups are by column name and return null if the name is absent. Names must match
			// those given in InitClass.
			_columnId = base.Columns["Id"];
			_columnActive = base.Columns["Active"];
			_columnVirtualAccountId = base.Columns["VirtualAccountId"];
			_columnCostTypeId = base.Columns["CostTypeId"];
			_columnCostKindId = base.Columns["CostKindId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.VirtualAccountForCostTypeAndKind1TypedView);
			#endregion
		}
	
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone copies the columns, but this class's cached handles would be unset.
			// InitMembers points them at the clone's own columns.
			VirtualAccountForCostTypeAndKind1TypedView cloneToReturn = (VirtualAccountForCostTypeAndKind1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable uses this to create a table of the same schema. It must return this typed
			// class so that the columns and row type match.
			return new VirtualAccountForCostTypeAndKind1TypedView();
		}
		#endregion
	}
	
	/// <summary>Typed datarow for the view 'VirtualAccountForCostTypeAndKind1'.<br/><br/></summary>
	public class VirtualAccountForCostTypeAndKind1Row : DataRow
	{
		/// <summary>
		/// Set once in the constructor and used by every accessor to reach the cached columns.
		/// </summary>
		private VirtualAccountForCostTypeAndKind1TypedView _parent;

		#region Class Constructor

		/// <summary>Initializes a new instance of the <see cref="VirtualAccountForCostTypeAndKind1Row"/> class.</summary>
		/// <param name="rowBuilder">Row builder.</param>
		protected internal VirtualAccountForCostTypeAndKind1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Throws InvalidCastException if the row's table is not a
			// VirtualAccountForCostTypeAndKind1TypedView.
			_parent = ((VirtualAccountForCostTypeAndKind1TypedView)(this.Table));
		
		}
		#endregion


		#region Class Property Declarations

		/// <summary>Gets / sets value of 'Id' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as 0, indistinguishable from a stored 0 except through IsIdNull.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Checks if value of 'Id' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of 'Id' to NULL.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'Active' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Boolean Active
		{
			// A NULL Active reads as false. Use IsActiveNull when the difference matters.
			get { return IsActiveNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}

		/// <summary>Checks if value of 'Active' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsActiveNull() { return IsNull(_parent.ActiveColumn); }
		/// <summary>Sets the value of 'Active' to NULL.</summary>
		public void SetActiveNull() { this[_parent.ActiveColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'VirtualAccountId' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 VirtualAccountId
		{
			// A NULL VirtualAccountId reads as 0. A link without an account looks like one to id 0
			// unless IsVirtualAccountIdNull is checked.
			get { return IsVirtualAccountIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.VirtualAccountIdColumn]; }
			set { this[_parent.VirtualAccountIdColumn] = value; }
		}

		/// <summary>Checks if value of 'VirtualAccountId' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsVirtualAccountIdNull() { return IsNull(_parent.VirtualAccountIdColumn); }
		/// <summary>Sets the value of 'VirtualAccountId' to NULL.</summary>
		public void SetVirtualAccountIdNull() { this[_parent.VirtualAccountIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'CostTypeId' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 CostTypeId
		{
			// A NULL CostTypeId reads as 0. Check IsCostTypeIdNull before treating 0 as a real
			// cost type.
			get { return IsCostTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostTypeIdColumn]; }
			set { this[_parent.CostTypeIdColumn] = value; }
		}

		/// <summary>Checks if value of 'CostTypeId' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsCostTypeIdNull() { return IsNull(_parent.CostTypeIdColumn); }
		/// <summary>Sets the value of 'CostTypeId' to NULL.</summary>
		public void SetCostTypeIdNull() { this[_parent.CostTypeIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of 'CostKindId' in the Row. In case of NULL, the default value is returned. In case of a set with a NULL value, the appropriate action is taken (see code).</summary>
		public System.Int32 CostKindId
		{
			// A NULL CostKindId reads as 0. Check IsCostKindIdNull before treating 0 as a real
			// cost kind.
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostKindIdColumn]; }
			set { this[_parent.CostKindIdColumn] = value; }
		}

		/// <summary>Checks if value of 'CostKindId' is NULL</summary>
		/// <returns>true if NULL, false otherwise</returns>
		public bool IsCostKindIdNull() { return IsNull(_parent.CostKindIdColumn); }
		/// <summary>Sets the value of 'CostKindId' to NULL.</summary>
		public void SetCostKindIdNull() { this[_parent.CostKindIdColumn] = System.Convert.DBNull; }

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
			// A NULL person id reads as 0, the same as a stored 0.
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
