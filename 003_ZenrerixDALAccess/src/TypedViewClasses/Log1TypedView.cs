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
	public partial class Log1TypedView : TypedViewBase<Log1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations

		private DataColumn _columnId;
		private DataColumn _columnItemId;
		private DataColumn _columnSection;
		private DataColumn _columnAction;
		private DataColumn _columnActionDate;
		private DataColumn _columnActionTime;
		private DataColumn _columnUserId;
		private DataColumn _columnDescription;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass and the number of keys added in
		/// SetupCustomPropertyHashtables, which is 8 here.
		/// </summary>
		private const int AmountOfFields = 8;

		#endregion

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes are constructed.</summary>
		static Log1TypedView()
		{
			// Runs once per type, before any instance exists, so the shared hashtables are already
			// filled when a constructor runs.
			SetupCustomPropertyHashtables();
		}
		
		#region Constructors, initialization and cloning methods
		/// <summary> CTor</summary>
		public Log1TypedView() : base("Log1")
		{
			// Builds the columns and field info on every normal construction. Row accessors depend
			// on the cached column fields that InitClass sets.
			InitClass();
		}

		/// <summary>Required for Serialization support.</summary>
		protected Log1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// When serialization optimization is on, this constructor does not rebind any column
			// fields. They stay unassigned here, and so does _fields, which GetFieldsInfo returns.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Rebinds the cached column references to the columns the base class restored from
				// the serialized data.
				InitMembers();
			}
		}		
				
		/// <summary> Gets the IEntityFields2 object of the type represented by this object.</summary>
		/// <returns>IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Returns null when the instance came from the optimized deserialization path, because
			// InitMembers was never run.
			return _fields;
		}
		
		/// <summary> Creates a new DataRow instance.</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build from.</param>
		/// <returns>New DataRow object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Every row in this table is a Log1Row, which is what lets Log1Row cast its Table back
			// to Log1TypedView.
			return new Log1Row(rowBuilder);
		}
				
		/// <summary>Initializes hashtables for the typed view type and typed view field type level custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// These tables are static, so every Log1TypedView instance shares them. A change made
			// through any instance is seen by all of them.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// The keys must match the column names. Hashtable.Add throws on a duplicate key, and
			// that would fail the static constructor.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ItemId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Section", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Action", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ActionDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ActionTime", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UserId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
		}

		/// <summary> Initializes the class, called from the constructor, if the dataset is not used for inheritance.</summary>
		protected override void InitClass()
		{
			// Column names must stay identical to the names InitMembers looks up. Otherwise a
			// clone or a deserialized table gets null column references.
			TableName = "Log1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnItemId = GeneralUtils.CreateTypedDataTableColumn("ItemId", "ItemId", typeof(System.Int32), base.Columns);
			// Section and Action are typed as Byte, so each holds 0 to 255.
			_columnSection = GeneralUtils.CreateTypedDataTableColumn("Section", "Section", typeof(System.Byte), base.Columns);
			_columnAction = GeneralUtils.CreateTypedDataTableColumn("Action", "Action", typeof(System.Byte), base.Columns);
			// ActionDate and ActionTime are stored as strings, not DateTime. Nothing here parses
			// or validates them.
			_columnActionDate = GeneralUtils.CreateTypedDataTableColumn("ActionDate", "ActionDate", typeof(System.String), base.Columns);
			_columnActionTime = GeneralUtils.CreateTypedDataTableColumn("ActionTime", "ActionTime", typeof(System.String), base.Columns);
			_columnUserId = GeneralUtils.CreateTypedDataTableColumn("UserId", "UserId", typeof(System.Int32), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Log1TypedView);
			// Called only after every column and _fields exist, so handlers can use them.
			OnInitialized();
		}

		/// <summary> Initialized all internal members</summary>
		private void InitMembers()
		{
			// Looks columns up by name. A name that does not exist yields null, and the row
			// accessors then fail at first use.
			_columnId = base.Columns["Id"];
			_columnItemId = base.Columns["ItemId"];
			_columnSection = base.Columns["Section"];
			_columnAction = base.Columns["Action"];
			_columnActionDate = base.Columns["ActionDate"];
			_columnActionTime = base.Columns["ActionTime"];
			_columnUserId = base.Columns["UserId"];
			_columnDescription = base.Columns["Description"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Log1TypedView);
		}

		/// <summary> Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone copies the schema into a fresh table, but that table's cached fields
			// must point at its own columns, not at this instance's columns.
			Log1TypedView cloneToReturn = (Log1TypedView)base.Clone();
			// Without this call, the clone's row accessors would read columns that belong to the
			// source table.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary> Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// The base class uses this to create tables of the same typed-view type, so rows built
			// in them are Log1Row.
			return new Log1TypedView();
		}

		#endregion
			
		#region Custom Properties
		/// <summary>Property which holds a hashtable with type based custom properties for this typed view</summary>
		public static Hashtable CustomProperties
		{
			// This is the same static table for all instances, not a copy.
			get { return _customProperties;}
		}
		
		/// <summary>Property which holds a hashtable with type based custom properties for this typed view, mapped onto the current instance</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{ 
			// Instance access to the shared static table. Writes through it affect every instance.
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
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.Id field</summary>
			internal DataColumn IdColumn { get { return _columnId;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.ItemId field</summary>
			internal DataColumn ItemIdColumn { get { return _columnItemId;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.Section field</summary>
			internal DataColumn SectionColumn { get { return _columnSection;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.Action field</summary>
			internal DataColumn ActionColumn { get { return _columnAction;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.ActionDate field</summary>
			internal DataColumn ActionDateColumn { get { return _columnActionDate;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.ActionTime field</summary>
			internal DataColumn ActionTimeColumn { get { return _columnActionTime;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.UserId field</summary>
			internal DataColumn UserIdColumn { get { return _columnUserId;}}
			/// <summary>Returns the datacolumn object which corresponds with the Log1FieldIndex.Description field</summary>
			internal DataColumn DescriptionColumn { get { return _columnDescription;}}
	
		#endregion
		/// <summary>
		/// Explicit implementation that exposes the base row count through ITypedView2.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

	}
	/// <summary>Typed datarow for the typed view 'Log1'</summary>
	public partial class Log1Row : DataRow
	{
		private Log1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Log1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Caches the typed parent once. The cast throws InvalidCastException if the row's
			// table is not a Log1TypedView.
			_parent = (Log1TypedView)this.Table;
		}

		#region Class Property Declarations
		/// <summary>Gets / sets the value of the TypedView field Id. </summary>
		public System.Int32 Id 
		{
			// A DBNull Id reads as the Int32 default, 0, which cannot be told apart from a stored
			// 0. Call IsIdNull to distinguish the two.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Id is the DbNull value. Use SetIdNull to set the field value to NULL.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn);}
		/// <summary>Sets the value of the TypedView field: Id to the dbnull value.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field ItemId. </summary>
		public System.Int32 ItemId 
		{
			// A null ItemId reads as 0, the same as a real 0. Check IsItemIdNull first.
			get { return IsItemIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ItemIdColumn]; }
			set { this[_parent.ItemIdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: ItemId is the DbNull value. Use SetItemIdNull to set the field value to NULL.</summary>
		public bool IsItemIdNull() { return IsNull(_parent.ItemIdColumn);}
		/// <summary>Sets the value of the TypedView field: ItemId to the dbnull value.</summary>
		public void SetItemIdNull() { this[_parent.ItemIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field Section. </summary>
		public System.Byte Section 
		{
			// A null Section reads as byte 0. Use IsSectionNull to tell it from a stored 0.
			get { return IsSectionNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.SectionColumn]; }
			set { this[_parent.SectionColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Section is the DbNull value. Use SetSectionNull to set the field value to NULL.</summary>
		public bool IsSectionNull() { return IsNull(_parent.SectionColumn);}
		/// <summary>Sets the value of the TypedView field: Section to the dbnull value.</summary>
		public void SetSectionNull() { this[_parent.SectionColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field Action. </summary>
		public System.Byte Action 
		{
			// A null Action reads as byte 0. Use IsActionNull to tell it from a stored 0.
			get { return IsActionNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.ActionColumn]; }
			set { this[_parent.ActionColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Action is the DbNull value. Use SetActionNull to set the field value to NULL.</summary>
		public bool IsActionNull() { return IsNull(_parent.ActionColumn);}
		/// <summary>Sets the value of the TypedView field: Action to the dbnull value.</summary>
		public void SetActionNull() { this[_parent.ActionColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field ActionDate. </summary>
		public System.String ActionDate 
		{
			// The value is returned as the raw stored string, with no date conversion. Null is
			// mapped to the string type default.
			get { return IsActionDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ActionDateColumn]; }
			set { this[_parent.ActionDateColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: ActionDate is the DbNull value. Use SetActionDateNull to set the field value to NULL.</summary>
		public bool IsActionDateNull() { return IsNull(_parent.ActionDateColumn);}
		/// <summary>Sets the value of the TypedView field: ActionDate to the dbnull value.</summary>
		public void SetActionDateNull() { this[_parent.ActionDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field ActionTime. </summary>
		public System.String ActionTime 
		{
			get { return IsActionTimeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ActionTimeColumn]; }
			set { this[_parent.ActionTimeColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: ActionTime is the DbNull value. Use SetActionTimeNull to set the field value to NULL.</summary>
		public bool IsActionTimeNull() { return IsNull(_parent.ActionTimeColumn);}
		/// <summary>Sets the value of the TypedView field: ActionTime to the dbnull value.</summary>
		public void SetActionTimeNull() { this[_parent.ActionTimeColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field UserId. </summary>
		public System.Int32 UserId 
		{
			// A null UserId reads as 0. Check IsUserIdNull before treating 0 as a user.
			get { return IsUserIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UserIdColumn]; }
			set { this[_parent.UserIdColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: UserId is the DbNull value. Use SetUserIdNull to set the field value to NULL.</summary>
		public bool IsUserIdNull() { return IsNull(_parent.UserIdColumn);}
		/// <summary>Sets the value of the TypedView field: UserId to the dbnull value.</summary>
		public void SetUserIdNull() { this[_parent.UserIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets the value of the TypedView field Description. </summary>
		public System.String Description 
		{
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}
 
		/// <summary>Returns true if the value in the TypedView field: Description is the DbNull value. Use SetDescriptionNull to set the field value to NULL.</summary>
		public bool IsDescriptionNull() { return IsNull(_parent.DescriptionColumn);}
		/// <summary>Sets the value of the TypedView field: Description to the dbnull value.</summary>
		public void SetDescriptionNull() { this[_parent.DescriptionColumn] = System.Convert.DBNull; }
		#endregion
	}
}
