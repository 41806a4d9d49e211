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
	/// <summary>Typed datatable for the 'ResidenceStatu1' view.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class ResidenceStatu1TypedView : TypedViewBase<ResidenceStatu1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Column references are cached so row accessors do not look columns up by name on every
		/// read.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnStatus;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns built in InitClass, here Id and Status.
		/// </summary>
		private const int AmountOfFields = 2;
		#endregion
		
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static ResidenceStatu1TypedView()
		{
			// Runs once per type, before any instance, so the shared hashtables exist before the
			// first table is built.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Default constructor</summary>
		public ResidenceStatu1TypedView():base("ResidenceStatu1")
		{
			// Builds the columns in InitClass; the deserialization constructor skips this and
			// rebinds the existing columns instead.
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance. Constructor is protected.</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected ResidenceStatu1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}

		/// <summary>Returns the IEntityFields2 object for the ResidenceStatu1 view. </summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Method which creates a new DataRow instance using the DataRowBuilder instance passed in.</summary>
		/// <param name="rowBuilder">DataRowBuilder to use</param>
		/// <returns>A new DR object</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Makes every row of this table a ResidenceStatu1Row, which the row's constructor cast
			// relies on.
			return new ResidenceStatu1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// One empty per-field hashtable per column, keyed by the column name; a duplicate key
			// would make Add throw in the static constructor and leave the type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Status", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			TableName = "ResidenceStatu1";		
			// Id is a Byte, the same width as StatusId in ResidenceRecord1.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Byte), this.Columns);
			_columnStatus = GeneralUtils.CreateTypedDataTableColumn("Status", @"Status", typeof(System.String), this.Columns);
			// Field metadata comes from the factory by view type, so it has to match the columns
			// created above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ResidenceStatu1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the member variables of the class. </summary>
		private void InitMembers()
		{
			// Looks columns up by name, so these names must match those given in InitClass or the
			// cached references end up null.
			_columnId = this.Columns["Id"];
			_columnStatus = this.Columns["Status"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ResidenceStatu1TypedView);
		}
		
		/// <summary>Clones this instance. The datarows in the DataRowCollection are cloned as well.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone copies the columns but not this subclass's cached fields, so
			// InitMembers rebinds them to the clone's own columns; otherwise the clone's rows
			// would read the source table's column objects.
			ResidenceStatu1TypedView cloneToReturn = (ResidenceStatu1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Used by DataTable when it needs a fresh table of this type, such as during Clone.
			return new ResidenceStatu1TypedView();
		}

		#region Custom Typed View Code
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Gets a collection with Custom Properties in it, having Columnname and the value of the custom property as value.. </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return ResidenceStatu1TypedView.CustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Gets a collection of dictionaries which are representing custom properties for fields.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return ResidenceStatu1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Class Property Declarations
		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the typed view field Status</summary>
		internal DataColumn StatusColumn { get { return _columnStatus; } }
		/// <summary>Returns the amount of rows in this table. </summary>
		int ITypedView2.Count { get { return base.Count; } }

		#endregion
	}
}
