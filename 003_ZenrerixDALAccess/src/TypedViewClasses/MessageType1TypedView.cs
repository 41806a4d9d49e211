using System;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view of a businessrule that represents a typed view in the physical database.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public partial class MessageType1TypedView : TypedViewBase<MessageType1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations

		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the 6 columns in InitClass and the 6 keys in SetupCustomPropertyHashtables.
		/// </summary>
		private const int AmountOfFields = 6;

		#endregion

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes are constructed.</summary>
		static MessageType1TypedView()
		{
			// Runs once per type, before the first instance, so the shared hashtables exist for
			// every constructor.
			SetupCustomPropertyHashtables();
		}
		
		#region Constructors, initialization and cloning methods
		/// <summary> CTor</summary>
		public MessageType1TypedView() : base("MessageType1")
		{
			InitClass();
		}

		/// <summary>Required for Serialization support.</summary>
		protected MessageType1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With optimization on, the cached columns and _fields are left unassigned by this
			// constructor.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}		
				
		/// <summary> Gets the IEntityFields2 object of the type represented by this object.</summary>
		/// <returns>IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary> Creates a new DataRow instance.</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build from.</param>
		/// <returns>New DataRow object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Rows of this table are always MessageType1Row.
			return new MessageType1Row(rowBuilder);
		}
				
		/// <summary>Initializes hashtables for the typed view type and typed view field type level custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// These tables are static and shared by every instance.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names. A duplicate makes Add throw in the static
			// constructor.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary> Initializes the class, called from the constructor, if the dataset is not used for inheritance.</summary>
		protected override void InitClass()
		{
			// Names must match those looked up in InitMembers, or a clone gets null columns.
			TableName = "MessageType1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
			// Dates are held as strings, not DateTime.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MessageType1TypedView);
			OnInitialized();
		}

		/// <summary> Initialized all internal members</summary>
		private void InitMembers()
		{
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Name lookups return null for unknown names, and the failure shows up only when the
			// column is used.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MessageType1TypedView);
		}

		/// <summary> Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The clone has its own columns, so its cached references must be rebound.
			MessageType1TypedView cloneToReturn = (MessageType1TypedView)base.Clone();
			// Without this call, the clone's accessors would reference the source table's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary> Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new MessageType1TypedView();
		}

		#endregion
			
		#region Custom Properties
		/// <summary>Property which holds a hashtable with type based custom properties for this typed view</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>Property which holds a hashtable with type based custom properties for this typed view, mapped onto the current instance</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{ 
			get { return CustomProperties;}
		}
		/// <summary>Property which holds a hashtable with field custom properties for the fields of this typed view</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Property which holds a hashtable with field custom properties for the fields of this typed view, mapped onto the current instance</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{ 
			get { return FieldsCustomProperties;}
		}

		#endregion
		
		#region Table Column and IEnumerable Property accessors
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.Id field</summary>
			internal DataColumn IdColumn { get { return _columnId;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.Title field</summary>
			internal DataColumn TitleColumn { get { return _columnTitle;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.InsertDate field</summary>
			internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.InsertPersonId field</summary>
			internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.UpdateDate field</summary>
			internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageType1FieldIndex.UpdatePersonId field</summary>
			internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
	
		#endregion
		/// <summary>
		/// Explicit ITypedView2 member that returns the base row count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

	}
}
