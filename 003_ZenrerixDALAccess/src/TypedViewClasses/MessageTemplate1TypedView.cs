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
	public partial class MessageTemplate1TypedView : TypedViewBase<MessageTemplate1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations

		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnMessageText;
		private DataColumn _columnMessageTypeId;
		private DataColumn _columnPatternCode;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the 9 columns in InitClass and the 9 keys in SetupCustomPropertyHashtables.
		/// </summary>
		private const int AmountOfFields = 9;

		#endregion

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes are constructed.</summary>
		static MessageTemplate1TypedView()
		{
			// Runs once per type, before the first instance, so the shared custom-property tables
			// are ready for every constructor.
			SetupCustomPropertyHashtables();
		}
		
		#region Constructors, initialization and cloning methods
		/// <summary> CTor</summary>
		public MessageTemplate1TypedView() : base("MessageTemplate1")
		{
			// Sets up the columns and cached references that every MessageTemplate1Row accessor
			// reads.
			InitClass();
		}

		/// <summary>Required for Serialization support.</summary>
		protected MessageTemplate1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With serialization optimization on, the column fields and _fields are not reassigned
			// by this constructor.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Rebinds the cached columns to the columns the base class rebuilt from the
				// serialized data.
				InitMembers();
			}
		}		
				
		/// <summary> Gets the IEntityFields2 object of the type represented by this object.</summary>
		/// <returns>IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Returns null after optimized deserialization, since InitMembers is skipped on that
			// path.
			return _fields;
		}
		
		/// <summary> Creates a new DataRow instance.</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build from.</param>
		/// <returns>New DataRow object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Guarantees every row is a MessageTemplate1Row, which that row's constructor relies
			// on when casting Table.
			return new MessageTemplate1Row(rowBuilder);
		}
				
		/// <summary>Initializes hashtables for the typed view type and typed view field type level custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// These are static tables shared by all instances. A change through one instance shows
			// up in all of them.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names exactly. A duplicate key makes Add throw inside the
			// static constructor, and the type then cannot be used.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MessageText", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MessageTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PatternCode", fieldHashtable);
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
			// Each name here must match the lookup in InitMembers. A mismatch leaves a null column
			// after Clone or deserialization.
			TableName = "MessageTemplate1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
			_columnMessageText = GeneralUtils.CreateTypedDataTableColumn("MessageText", "MessageText", typeof(System.String), base.Columns);
			// MessageTypeId is a plain Int32 column. Nothing in this table ties it to a
			// MessageType1 row.
			_columnMessageTypeId = GeneralUtils.CreateTypedDataTableColumn("MessageTypeId", "MessageTypeId", typeof(System.Int32), base.Columns);
			_columnPatternCode = GeneralUtils.CreateTypedDataTableColumn("PatternCode", "PatternCode", typeof(System.String), base.Columns);
			// InsertDate and UpdateDate are strings, not DateTime, so no date parsing or
			// validation happens here.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MessageTemplate1TypedView);
			// Raised only after all 9 columns and _fields are set.
			OnInitialized();
		}

		/// <summary> Initialized all internal members</summary>
		private void InitMembers()
		{
			// Name-based lookup. An unknown name gives null rather than throwing here, and the
			// failure surfaces later in the row accessors.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnMessageText = base.Columns["MessageText"];
			_columnMessageTypeId = base.Columns["MessageTypeId"];
			_columnPatternCode = base.Columns["PatternCode"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MessageTemplate1TypedView);
		}

		/// <summary> Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The cloned table has its own columns, so its cached references must be refreshed.
			MessageTemplate1TypedView cloneToReturn = (MessageTemplate1TypedView)base.Clone();
			// Without this, the clone's accessors would index columns owned by the source table.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary> Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Keeps base-class copies as MessageTemplate1TypedView, so their rows are
			// MessageTemplate1Row.
			return new MessageTemplate1TypedView();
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
			// Returns the shared static table, not a per-instance copy.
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
			// Same shared field-property table as FieldsCustomProperties. Edits affect all
			// instances.
			get { return FieldsCustomProperties;}
		}

		#endregion
		
		#region Table Column and IEnumerable Property accessors
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.Id field</summary>
			internal DataColumn IdColumn { get { return _columnId;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.Title field</summary>
			internal DataColumn TitleColumn { get { return _columnTitle;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.MessageText field</summary>
			internal DataColumn MessageTextColumn { get { return _columnMessageText;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.MessageTypeId field</summary>
			internal DataColumn MessageTypeIdColumn { get { return _columnMessageTypeId;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.PatternCode field</summary>
			internal DataColumn PatternCodeColumn { get { return _columnPatternCode;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.InsertDate field</summary>
			internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.InsertPersonId field</summary>
			internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.UpdateDate field</summary>
			internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
			/// <summary>Returns the datacolumn object which corresponds with the MessageTemplate1FieldIndex.UpdatePersonId field</summary>
			internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
	
		#endregion
		/// <summary>
		/// Explicit ITypedView2 member that returns the base row count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

	}
	/// <summary>Typed datarow for the typed view 'MessageTemplate1'</summary>
	public partial class MessageTemplate1Row : DataRow
	{
		private MessageTemplate1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal MessageTemplate1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast throws InvalidCastException if the row belongs to a table of another type.
			// NewRowFromBuilder keeps this from happening for rows made here.
			_parent = (MessageTemplate1TypedView)this.Table;
		}

		#region Class Property Declarations
		/// <summary>Gets / sets the value of the TypedView field Id. </summary>
		public System.Int32 Id 
		{
			// A DBNull Id reads as 0, indistinguishable from a stored 0. Use IsIdNull.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Id is the DbNull value. Use SetIdNull to set the field value to NULL.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn);}
		/// <summary>Sets the value of the TypedView field: Id to the dbnull value.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field Title. </summary>
		public System.String Title 
		{
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Title is the DbNull value. Use SetTitleNull to set the field value to NULL.</summary>
		public bool IsTitleNull() { return IsNull(_parent.TitleColumn);}
		/// <summary>Sets the value of the TypedView field: Title to the dbnull value.</summary>
		public void SetTitleNull() { this[_parent.TitleColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field MessageText. </summary>
		public System.String MessageText 
		{
			get { return IsMessageTextNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.MessageTextColumn]; }
			set { this[_parent.MessageTextColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: MessageText is the DbNull value. Use SetMessageTextNull to set the field value to NULL.</summary>
		public bool IsMessageTextNull() { return IsNull(_parent.MessageTextColumn);}
		/// <summary>Sets the value of the TypedView field: MessageText to the dbnull value.</summary>
		public void SetMessageTextNull() { this[_parent.MessageTextColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field MessageTypeId. </summary>
		public System.Int32 MessageTypeId 
		{
			// A null MessageTypeId reads as 0. Check IsMessageTypeIdNull before using it as a
			// reference.
			get { return IsMessageTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.MessageTypeIdColumn]; }
			set { this[_parent.MessageTypeIdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: MessageTypeId is the DbNull value. Use SetMessageTypeIdNull to set the field value to NULL.</summary>
		public bool IsMessageTypeIdNull() { return IsNull(_parent.MessageTypeIdColumn);}
		/// <summary>Sets the value of the TypedView field: MessageTypeId to the dbnull value.</summary>
		public void SetMessageTypeIdNull() { this[_parent.MessageTypeIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field PatternCode. </summary>
		public System.String PatternCode 
		{
			get { return IsPatternCodeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PatternCodeColumn]; }
			set { this[_parent.PatternCodeColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: PatternCode is the DbNull value. Use SetPatternCodeNull to set the field value to NULL.</summary>
		public bool IsPatternCodeNull() { return IsNull(_parent.PatternCodeColumn);}
		/// <summary>Sets the value of the TypedView field: PatternCode to the dbnull value.</summary>
		public void SetPatternCodeNull() { this[_parent.PatternCodeColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field InsertDate. </summary>
		public System.String InsertDate 
		{
			// Returns the stored text unchanged. Callers must parse it themselves if they need a
			// date.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: InsertDate is the DbNull value. Use SetInsertDateNull to set the field value to NULL.</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn);}
		/// <summary>Sets the value of the TypedView field: InsertDate to the dbnull value.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field InsertPersonId. </summary>
		public System.Int32 InsertPersonId 
		{
			// A null InsertPersonId reads as 0. Use IsInsertPersonIdNull to tell it apart.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: InsertPersonId is the DbNull value. Use SetInsertPersonIdNull to set the field value to NULL.</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn);}
		/// <summary>Sets the value of the TypedView field: InsertPersonId to the dbnull value.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field UpdateDate. </summary>
		public System.String UpdateDate 
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: UpdateDate is the DbNull value. Use SetUpdateDateNull to set the field value to NULL.</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn);}
		/// <summary>Sets the value of the TypedView field: UpdateDate to the dbnull value.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId. </summary>
		public System.Int32 UpdatePersonId 
		{
			// A null UpdatePersonId reads as 0, which is the same as a real 0. Check
			// IsUpdatePersonIdNull.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: UpdatePersonId is the DbNull value. Use SetUpdatePersonIdNull to set the field value to NULL.</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn);}
		/// <summary>Sets the value of the TypedView field: UpdatePersonId to the dbnull value.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
