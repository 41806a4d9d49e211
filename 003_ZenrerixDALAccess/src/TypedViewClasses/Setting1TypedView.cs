using System;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;


namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed View definition for the 'Setting1' View which is used as target for Typed Lists and Typed View queries</summary>
	// __LLBLGENPRO_USER_CODE_REGION_START ClassHeaderAdditions
	// __LLBLGENPRO_USER_CODE_REGION_END
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Setting1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<Zenrerix.DALAccess.TypedViewClasses.Setting1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// Column fields are bound in InitClass and rebound by name in InitMembers. The names,
		/// including the trailing underscore in GroupId_, must match in both places.
		/// </summary>
		private System.Data.DataColumn _columnVariable;
		private System.Data.DataColumn _columnVvalue;
		private System.Data.DataColumn _columnGroupId_;
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Recreated per instance and per clone by the fields factory, never shared between
		/// instances.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		
		// __LLBLGENPRO_USER_CODE_REGION_START FieldDeclarations
		// __LLBLGENPRO_USER_CODE_REGION_END
		private static System.Collections.Hashtable _customProperties;
		/// <summary>
		/// Static, so both property tables are shared across all Setting1TypedView instances.
		/// </summary>
		private static System.Collections.Hashtable _fieldsCustomProperties;
		private const int AmountOfFields = 8;



		/// <summary>
		/// Runs once before first use, so the static property tables are always populated before
		/// any accessor reads them.
		/// </summary>
		static Setting1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the<see cref="Setting1TypedView"/> class.</summary>
		public Setting1TypedView() : base("Setting1")
		{
			// Columns must exist before any row is built, because every Setting1Row accessor
			// indexes through them.
			InitClass();
		}
		
		/// <summary>Initializes a new instance of the<see cref="Setting1TypedView"/> class.</summary>
		/// <param name="info">Serialization info object.</param>
		/// <param name="context">Serialization context.</param>
		protected Setting1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The columns are rebound only when serialization optimization is None. Otherwise this
			// constructor leaves the column fields unassigned.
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
			// Producing Setting1Row here is what lets the row constructor cast its Table to
			// Setting1TypedView.
			return new Setting1Row(rowBuilder);
		}
		
		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();
			// One new, empty table per field, keyed by the same names as the columns, including
			// Vvalue and GroupId_ exactly as spelled.
			System.Collections.Hashtable fieldHashtable = null;
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Variable", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Vvalue", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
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
			TableName = "Setting1";
			// Creation order sets the column ordinals: Variable first, then Vvalue, GroupId_, Id
			// and the audit columns. Names must match InitMembers and the hashtable keys.
			_columnVariable = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Variable", "Variable", typeof(System.String), base.Columns);
			_columnVvalue = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Vvalue", "Vvalue", typeof(System.String), base.Columns);
			// GroupId_ keeps its trailing underscore in the column name, the lookup key and the
			// row property alike. Renaming one without the others breaks the name lookup in
			// InitMembers.
			_columnGroupId_ = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GroupId_", "GroupId_", typeof(System.Int32), base.Columns);
			_columnId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnInsertDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			// Created after the columns, and OnInitialized is called last, so hooks see the
			// complete table.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Setting1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Name lookups return null for a missing column, and the related row accessor then
			// fails on first use.
			_columnVariable = base.Columns["Variable"];
			_columnVvalue = base.Columns["Vvalue"];
			_columnGroupId_ = base.Columns["GroupId_"];
			_columnId = base.Columns["Id"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Setting1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			Setting1TypedView cloneToReturn = ((Setting1TypedView)(base.Clone()));
			// Rebinding points the clone's column fields at its own Columns collection rather than
			// at this table's columns.
			cloneToReturn.InitMembers();
			// __LLBLGENPRO_USER_CODE_REGION_START AfterClone
			// __LLBLGENPRO_USER_CODE_REGION_END
			return cloneToReturn;
		}
		
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// Lets the base class create a same-typed table, for example during Clone, so rows
			// remain Setting1Row.
			return new Setting1TypedView();
		}

		/// <summary> Gets a collection with a the property name-value pairs per field defined in the query behind this typed view as their custom properties. </summary>
		public static System.Collections.Hashtable CustomProperties
		{
			// Empty unless filled by a caller. Because it is static, additions affect every
			// instance.
			get { return _customProperties;}
		}
		

		/// <summary> Gets a collection with the property name-value pairs per field defined in the query behind this typed view as their custom properties used for this instantiation of the typed view. </summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{
			// The same static table as CustomProperties, not a copy.
			get { return CustomProperties; }
		}
		

		/// <summary> Gets a collection with per field a collection with the property name-value pairs of that field as defined in the query behind this typed view as their custom properties. </summary>
		public static System.Collections.Hashtable FieldsCustomProperties
		{
			// Keyed by field name, with one initially empty table per field.
			get { return _fieldsCustomProperties;}
		}
		

		/// <summary> Gets a collection with per field a collection with the property name-value pairs of that field as defined in the query behind this typed view as their custom properties used for this instantiation of the typed view. </summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			// The same shared static table as FieldsCustomProperties.
			get { return FieldsCustomProperties; }
		}

		/// <summary>Returns the column object belonging to the typed view field Variable</summary>
		internal DataColumn VariableColumn { get { return _columnVariable; } }

		/// <summary>Returns the column object belonging to the typed view field Vvalue</summary>
		internal DataColumn VvalueColumn { get { return _columnVvalue; } }

		/// <summary>Returns the column object belonging to the typed view field GroupId_</summary>
		internal DataColumn GroupId_Column { get { return _columnGroupId_; } }

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }

		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }

		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }

		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }

		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit interface member that forwards to the base row count.
		/// </summary>
		System.Int32 SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get { return base.Count; }
		}
	}
}
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strongly Typed DataRow for the typed view 'Setting1'.</summary>
	// __LLBLGENPRO_USER_CODE_REGION_START RowClassCustomCode
	// __LLBLGENPRO_USER_CODE_REGION_END
	public class Setting1Row : System.Data.DataRow
	{
		private Setting1TypedView _parent;
		
		// __LLBLGENPRO_USER_CODE_REGION_START RowClassMembers
		// __LLBLGENPRO_USER_CODE_REGION_END

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance</param>
		protected internal Setting1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Valid only for rows created by a Setting1TypedView. Any other owning table makes
			// this cast throw.
			_parent = (Setting1TypedView)this.Table;
		}

		/// <summary>Represents the column 'Variable' in the typed view.</summary>
		public System.String Variable
		{
			// A null Variable returns the TypeDefaultValue result for string. Use IsVariableNull
			// to tell an unset name from a stored one.
			get { return IsVariableNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.VariableColumn]; }
			set { this[_parent.VariableColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsVariableNull()
		{
			return this.IsNull(_parent.VariableColumn);
		}

		/// <summary>Sets the value for column 'Variable' to null</summary>
		public void SetVariableNull()
		{
			this[_parent.VariableColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'Vvalue' in the typed view.</summary>
		public System.String Vvalue
		{
			// A null Vvalue is likewise returned as the string default. A setting whose value is
			// null must be detected with IsVvalueNull.
			get { return IsVvalueNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.VvalueColumn]; }
			set { this[_parent.VvalueColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsVvalueNull()
		{
			return this.IsNull(_parent.VvalueColumn);
		}

		/// <summary>Sets the value for column 'Vvalue' to null</summary>
		public void SetVvalueNull()
		{
			this[_parent.VvalueColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'GroupId_' in the typed view.</summary>
		public System.Int32 GroupId_
		{
			// A null group id maps to the int default, so an entry with no group may read as a
			// real group id unless IsGroupId_Null is checked.
			get { return IsGroupId_Null() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.GroupId_Column]; }
			set { this[_parent.GroupId_Column] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsGroupId_Null()
		{
			return this.IsNull(_parent.GroupId_Column);
		}

		/// <summary>Sets the value for column 'GroupId_' to null</summary>
		public void SetGroupId_Null()
		{
			this[_parent.GroupId_Column] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'Id' in the typed view.</summary>
		public System.Int32 Id
		{
			// A null Id returns the int default. Use IsIdNull before using it as a key.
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

		/// <summary>Represents the column 'InsertDate' in the typed view.</summary>
		public System.String InsertDate
		{
			// The date is stored as a string, so comparisons are textual. A null date returns the
			// string default.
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
			// A null person id maps to the int default. Check IsInsertPersonIdNull first.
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
			// IsUpdateDateNull distinguishes "never updated" from the default string returned
			// here.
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
			// A null person id maps to the int default. Check IsUpdatePersonIdNull first.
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
