using System;
using System.Data;
using System.Collections;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Security.Permissions;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the 'RoleSectionAccess1' view.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class RoleSectionAccess1TypedView : TypedViewBase<RoleSectionAccess1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnSectionId;
		private DataColumn _columnRoleId;
		private DataColumn _columnAllowView;
		private DataColumn _columnAllowEdit;
		private DataColumn _columnAllowAdd;
		private DataColumn _columnAllowDelete;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the ten columns built in InitClass.
		/// </summary>
		private const int AmountOfFields = 10;
		#endregion
		
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static RoleSectionAccess1TypedView()
		{
			// Fills the shared, type-wide hashtables once, before any instance exists.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Default constructor</summary>
		public RoleSectionAccess1TypedView():base("RoleSectionAccess1")
		{
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance. Constructor is protected.</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected RoleSectionAccess1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}

		/// <summary>Returns the IEntityFields2 object for the RoleSectionAccess1 view. </summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Method which creates a new DataRow instance using the DataRowBuilder instance passed in.</summary>
		/// <param name="rowBuilder">DataRowBuilder to use</param>
		/// <returns>A new DR object</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Guarantees rows are RoleSectionAccess1Row instances.
			return new RoleSectionAccess1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// One empty hashtable per column name; a duplicate name makes the static constructor
			// throw.
			_fieldsCustomProperties.Add("SectionId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RoleId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AllowView", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AllowEdit", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AllowAdd", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AllowDelete", fieldHashtable);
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
			TableName = "RoleSectionAccess1";		
			// SectionId and RoleId together pick out one permission row; this table itself
			// enforces no key or uniqueness.
			_columnSectionId = GeneralUtils.CreateTypedDataTableColumn("SectionId", @"SectionId", typeof(System.Int32), this.Columns);
			_columnRoleId = GeneralUtils.CreateTypedDataTableColumn("RoleId", @"RoleId", typeof(System.Int32), this.Columns);
			// The four Allow flags are separate Boolean columns, so each permission can be null on
			// its own.
			_columnAllowView = GeneralUtils.CreateTypedDataTableColumn("AllowView", @"AllowView", typeof(System.Boolean), this.Columns);
			_columnAllowEdit = GeneralUtils.CreateTypedDataTableColumn("AllowEdit", @"AllowEdit", typeof(System.Boolean), this.Columns);
			_columnAllowAdd = GeneralUtils.CreateTypedDataTableColumn("AllowAdd", @"AllowAdd", typeof(System.Boolean), this.Columns);
			_columnAllowDelete = GeneralUtils.CreateTypedDataTableColumn("AllowDelete", @"AllowDelete", typeof(System.Boolean), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// Field metadata must stay in step with the ten columns above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RoleSectionAccess1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member variables of the class. </summary>
		private void InitMembers()
		{
			// These names must match InitClass exactly, or the cached column references become
			// null.
			_columnSectionId = this.Columns["SectionId"];
			_columnRoleId = this.Columns["RoleId"];
			_columnAllowView = this.Columns["AllowView"];
			_columnAllowEdit = this.Columns["AllowEdit"];
			_columnAllowAdd = this.Columns["AllowAdd"];
			_columnAllowDelete = this.Columns["AllowDelete"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RoleSectionAccess1TypedView);
		}
		
		/// <summary>Clones this instance. The datarows in the DataRowCollection are cloned as well.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// Points the clone's cached columns at its own column set.
			RoleSectionAccess1TypedView cloneToReturn = (RoleSectionAccess1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new RoleSectionAccess1TypedView();
		}

		#region Custom Typed View Code
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return RoleSectionAccess1TypedView.CustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return RoleSectionAccess1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Class Property Declarations
		/// <summary>Returns the column object belonging to the typed view field SectionId</summary>
		internal DataColumn SectionIdColumn { get { return _columnSectionId; } }
		/// <summary>Returns the column object belonging to the typed view field RoleId</summary>
		internal DataColumn RoleIdColumn { get { return _columnRoleId; } }
		/// <summary>Returns the column object belonging to the typed view field AllowView</summary>
		internal DataColumn AllowViewColumn { get { return _columnAllowView; } }
		/// <summary>Returns the column object belonging to the typed view field AllowEdit</summary>
		internal DataColumn AllowEditColumn { get { return _columnAllowEdit; } }
		/// <summary>Returns the column object belonging to the typed view field AllowAdd</summary>
		internal DataColumn AllowAddColumn { get { return _columnAllowAdd; } }
		/// <summary>Returns the column object belonging to the typed view field AllowDelete</summary>
		internal DataColumn AllowDeleteColumn { get { return _columnAllowDelete; } }
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>Returns the amount of rows in this table. </summary>
		int ITypedView2.Count { get { return base.Count; } }

		#endregion
	}
}
