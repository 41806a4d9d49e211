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
	/// <summary>Typed datatable for the 'Role1' view.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Role1TypedView : TypedViewBase<Role1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnRoleName;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the six columns built in InitClass.
		/// </summary>
		private const int AmountOfFields = 6;
		#endregion
		
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static Role1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Default constructor</summary>
		public Role1TypedView():base("Role1")
		{
			// The normal path; the serialization constructor rebinds existing columns instead of
			// building them.
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance. Constructor is protected.</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected Role1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}

		/// <summary>Returns the IEntityFields2 object for the Role1 view. </summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Method which creates a new DataRow instance using the DataRowBuilder instance passed in.</summary>
		/// <param name="rowBuilder">DataRowBuilder to use</param>
		/// <returns>A new DR object</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Ensures every row is a Role1Row, which the row constructor's cast requires.
			return new Role1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must be unique column names; the static constructor fails if Add is given a
			// duplicate.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RoleName", fieldHashtable);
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
			TableName = "Role1";		
			// The column order and names here must match InitMembers and the keys in
			// SetupCustomPropertyHashtables.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnRoleName = GeneralUtils.CreateTypedDataTableColumn("RoleName", @"RoleName", typeof(System.String), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// The fields object is looked up by view type and has to agree with the columns
			// created above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Role1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member variables of the class. </summary>
		private void InitMembers()
		{
			// Name lookup returns null for a misspelled column, which would only surface later as
			// a failure in the row accessors.
			_columnId = this.Columns["Id"];
			_columnRoleName = this.Columns["RoleName"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Role1TypedView);
		}
		
		/// <summary>Clones this instance. The datarows in the DataRowCollection are cloned as well.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// Rebinds the clone's cached columns; without this the clone would keep references to
			// the source table's columns.
			Role1TypedView cloneToReturn = (Role1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new Role1TypedView();
		}

		#region Custom Typed View Code
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return Role1TypedView.CustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return Role1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Class Property Declarations
		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the typed view field RoleName</summary>
		internal DataColumn RoleNameColumn { get { return _columnRoleName; } }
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
