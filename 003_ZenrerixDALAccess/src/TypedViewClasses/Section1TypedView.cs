using System;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;


namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed View definition for the 'Section1' View which is used as target for Typed Lists and Typed View queries</summary>
	// __LLBLGENPRO_USER_CODE_REGION_START ClassHeaderAdditions
	// __LLBLGENPRO_USER_CODE_REGION_END
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Section1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<Zenrerix.DALAccess.TypedViewClasses.Section1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// The column fields are bound in two places: created in InitClass, and rebound by name in
		/// InitMembers. Both sets of names must stay in step.
		/// </summary>
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnName;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Built per instance by the fields factory in both InitClass and InitMembers, so every
		/// instance and every clone gets its own metadata object.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		
		// __LLBLGENPRO_USER_CODE_REGION_START FieldDeclarations
		// __LLBLGENPRO_USER_CODE_REGION_END
		private static System.Collections.Hashtable _customProperties;
		/// <summary>
		/// Static, so one pair of tables is shared by every Section1TypedView instance. A change
		/// made through any instance is seen by all of them.
		/// </summary>
		private static System.Collections.Hashtable _fieldsCustomProperties;
		private const int AmountOfFields = 6;



		static Section1TypedView()
		{
			// Runs once per AppDomain, before any instance or static member is used, so the static
			// property tables are never null when read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the<see cref="Section1TypedView"/> class.</summary>
		public Section1TypedView() : base("Section1")
		{
			// InitClass creates the columns that every row accessor depends on. Rows must not be
			// created before it has run.
			InitClass();
		}
		
		/// <summary>Initializes a new instance of the<see cref="Section1TypedView"/> class.</summary>
		/// <param name="info">Serialization info object.</param>
		/// <param name="context">Serialization context.</param>
		protected Section1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The column fields are rebound by name only when serialization optimization is None.
			// Under any other setting this constructor leaves them unassigned, and row accessors
			// depend on them being set.
			if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the IEntityFields2 instance which contains the metadata of the fields of this element.</summary>
		/// <returns>the IEntityFields2 instance which contains the metadata of the fields of this element.</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new DataRow instance.</summary>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// Every row this table creates is a Section1Row, which is what lets the row
			// constructor's cast succeed.
			return new Section1Row(rowBuilder);
		}
		
		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();
			// Each field gets its own new, empty table. The keys must match the column names used
			// in InitClass.
			System.Collections.Hashtable fieldHashtable = null;
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Name", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);

		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			TableName = "Section1";
			// Columns are created in this order, which fixes their ordinals. The names here must
			// match the lookups in InitMembers and the hashtable keys.
			_columnId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnName = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Name", "Name", typeof(System.String), base.Columns);
			_columnInsertDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			// Built after all columns exist, and OnInitialized is called last, so anything hooked
			// there sees a fully built table.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Section1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// The lookup is by name. A renamed column returns null here, and the matching row
			// accessor then fails when used.
			_columnId = base.Columns["Id"];
			_columnName = base.Columns["Name"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Section1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			Section1TypedView cloneToReturn = ((Section1TypedView)(base.Clone()));
			// The clone has its own Columns collection. Without rebinding, its accessors would
			// index with this table's DataColumn objects, which belong to a different table.
			cloneToReturn.InitMembers();
			// __LLBLGENPRO_USER_CODE_REGION_START AfterClone
			// __LLBLGENPRO_USER_CODE_REGION_END
			return cloneToReturn;
		}
		
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// Used by the DataTable base when it needs a fresh instance of the same schema, for
			// example during Clone, so the copy keeps the typed row class.
			return new Section1TypedView();
		}

		/// <summary> Gets a collection with a the property name-value pairs per field defined in the query behind this typed view as their custom properties. </summary>
		public static System.Collections.Hashtable CustomProperties
		{
			// Never filled in the shown code, so it is empty unless a caller adds to it. Because
			// it is static, anything added is shared by every instance.
			get { return _customProperties;}
		}
		

		/// <summary> Gets a collection with the property name-value pairs per field defined in the query behind this typed view as their custom properties used for this instantiation of the typed view. </summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{
			// Returns the same static table as CustomProperties, not a per-instance copy.
			get { return CustomProperties; }
		}
		

		/// <summary> Gets a collection with per field a collection with the property name-value pairs of that field as defined in the query behind this typed view as their custom properties. </summary>
		public static System.Collections.Hashtable FieldsCustomProperties
		{
			// Keyed by field name. Each value is the per-field table created in
			// SetupCustomPropertyHashtables.
			get { return _fieldsCustomProperties;}
		}
		

		/// <summary> Gets a collection with per field a collection with the property name-value pairs of that field as defined in the query behind this typed view as their custom properties used for this instantiation of the typed view. </summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			// Returns the shared static table, not a per-instance copy.
			get { return FieldsCustomProperties; }
		}

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }

		/// <summary>Returns the column object belonging to the typed view field Name</summary>
		internal DataColumn NameColumn { get { return _columnName; } }

		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }

		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }

		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }

		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit implementation so the ITypedView2 interface reports the base row count without
		/// adding a public member.
		/// </summary>
		System.Int32 SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get { return base.Count; }
		}
	}
}
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strongly Typed DataRow for the typed view 'Section1'.</summary>
	// __LLBLGENPRO_USER_CODE_REGION_START RowClassCustomCode
	// __LLBLGENPRO_USER_CODE_REGION_END
	public class Section1Row : System.Data.DataRow
	{
		private Section1TypedView _parent;
		
		// __LLBLGENPRO_USER_CODE_REGION_START RowClassMembers
		// __LLBLGENPRO_USER_CODE_REGION_END

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance</param>
		protected internal Section1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes the owning table is a Section1TypedView. NewRowFromBuilder
			// guarantees this for rows it creates.
			_parent = (Section1TypedView)this.Table;
		}

		/// <summary>Represents the column 'Id' in the typed view.</summary>
		public System.Int32 Id
		{
			// A DBNull Id is returned as the TypeDefaultValue result for int, not as null. Use
			// IsIdNull to detect a row without an id.
			get { return IsIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsIdNull()
		{
			return this.IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value for column 'Id' to null</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'Name' in the typed view.</summary>
		public System.String Name
		{
			// A null Name returns the TypeDefaultValue result for string. IsNameNull is the
			// reliable test for a missing name.
			get { return IsNameNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.NameColumn]; }
			set { this[_parent.NameColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsNameNull()
		{
			return this.IsNull(_parent.NameColumn);
		}

		/// <summary>Sets the value for column 'Name' to null</summary>
		public void SetNameNull()
		{
			this[_parent.NameColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'InsertDate' in the typed view.</summary>
		public System.String InsertDate
		{
			// Audit dates are strings, so sorting or comparing them is textual. A null date yields
			// the TypeDefaultValue string result.
			get { return IsInsertDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value for column 'InsertDate' to null</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'InsertPersonId' in the typed view.</summary>
		public System.Int32 InsertPersonId
		{
			// A null person id maps to the int default. Check IsInsertPersonIdNull before using it
			// as a person id.
			get { return IsInsertPersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value for column 'InsertPersonId' to null</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'UpdateDate' in the typed view.</summary>
		public System.String UpdateDate
		{
			// A string column. IsUpdateDateNull tells "never updated" apart from the default value
			// returned here.
			get { return IsUpdateDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value for column 'UpdateDate' to null</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'UpdatePersonId' in the typed view.</summary>
		public System.Int32 UpdatePersonId
		{
			// A null id maps to the int default. Check IsUpdatePersonIdNull first.
			get { return IsUpdatePersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value for column 'UpdatePersonId' to null</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
