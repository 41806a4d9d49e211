using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Data.SqlTypes;
using System.Runtime.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the typed view 'PersonRole1'.<br/><br/></summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PersonRole1TypedView : TypedViewBase<PersonRole1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Bound in InitClass for a new table and looked up by name in InitMembers after
		/// deserialization or cloning; the row accessors reach them through the parent table.
		/// </summary>
		private DataColumn _columnPersonId;
		private DataColumn _columnRoleId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Recreated by the factory in InitClass and InitMembers, so each table, clone or
		/// deserialized copy holds its own field info.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// Static and built once, so every PersonRole1TypedView instance shares these tables and
		/// their contents.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Equals the six columns created in InitClass; keep it in step when columns change.
		/// </summary>
		private const int AmountOfFields = 6;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static PersonRole1TypedView()
		{
			// Guarantees the static tables exist before any instance or static property is used.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="PersonRole1TypedView"/> class.</summary>
		public PersonRole1TypedView()
			: base("PersonRole1")
		{
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="PersonRole1TypedView"/> class.</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		protected PersonRole1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context) 
		{
			// Only the non-optimized serialization path rebinds the column fields here; otherwise
			// they remain null at this point.
			if (SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Columns already exist after the base constructor, so they are bound by name;
				// creating them again would duplicate them.
				InitMembers();
			}
		}

		/// <summary>Returns the IEntityFields2 object for the field with the name specified inside an IEntityFields2 instance</summary>
		/// <returns></returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new, empty row object and returns that.</summary>
		/// <param name="rowBuilder">Supplied by .NET to create the new row with</param>
		/// <returns>the new row</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Makes every row in this table a PersonRole1Row, which the row's cast on Table
			// depends on.
			return new PersonRole1Row(rowBuilder);
		}

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// One empty table per field, keyed by the column names; a repeated key would make
			// Hashtable.Add throw in the static constructor.
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RoleId", fieldHashtable);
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
			TableName = "PersonRole1";
			// PersonId and RoleId come first and are both Int32, which fixes their column indexes
			// as 0 and 1.
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), base.Columns);
			_columnRoleId = GeneralUtils.CreateTypedDataTableColumn("RoleId", @"RoleId", typeof(System.Int32), base.Columns);
			// Dates are kept as strings, so comparisons or sorting on them are textual.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonRole1TypedView);
			// Raised only after every column and the field info are set.
			OnInitialized();
		}

		/// <summary>Initializes the member variables.</summary>
		private void InitMembers()
		{
			// A missing name gives null here, and later row access through that column would fail.
			_columnPersonId = base.Columns["PersonId"];
			_columnRoleId = base.Columns["RoleId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonRole1TypedView);
		}
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone copies schema only; InitMembers points the clone's fields at its own
			// columns instead of leaving them null.
			PersonRole1TypedView cloneToReturn = (PersonRole1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Keeps the derived type for clones so the cast in Clone holds.
			return new PersonRole1TypedView();
		}

		#region Class Property Declarations

		/// <summary>Gets the hashtable with the custom properties of this TypedView type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}

		/// <summary>Gets the hashtable with the custom properties of the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Gets the custom properties hashtable of this TypedView type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return PersonRole1TypedView.CustomProperties; } }

		/// <summary>Gets the custom properties hashtable of the field fields of this TypedView type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return PersonRole1TypedView.FieldsCustomProperties; } }

		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field RoleId</summary>
		internal DataColumn RoleIdColumn { get { return _columnRoleId; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit interface member returning the row count of the underlying table.
		/// </summary>
		int ITypedView2.Count
		{
			get { return base.Count; }
		}
	
		#endregion
	}

	/// <summary>Typed datarow for the typed datatable PersonRole1</summary>
	public class PersonRole1Row : DataRow
	{
		private PersonRole1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal PersonRole1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Valid only for rows created through PersonRole1TypedView.NewRowFromBuilder; any
			// other table makes the cast throw.
			_parent = (PersonRole1TypedView)this.Table;
		}
		


		#region Class Property Declarations
		/// <summary>Gets / sets the value of the TypedView field PersonId.<br/></summary>
		public System.Int32 PersonId
		{
			// A NULL PersonId reads as the Int32 default, 0, so a stored 0 and NULL look the same
			// unless IsPersonIdNull is checked.
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set	{ this[_parent.PersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field PersonId is NULL, false otherwise</summary>
		public bool IsPersonIdNull()
		{
			return this.IsNull(_parent.PersonIdColumn);
		}
		
		/// <summary>Sets the value of field PersonId to NULL</summary>
		public void SetPersonIdNull()
		{
			// Writes DBNull so that IsPersonIdNull becomes true and the getter falls back to the
			// default.
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field RoleId.<br/></summary>
		public System.Int32 RoleId
		{
			// Same NULL rule as PersonId: NULL reads as 0, so use IsRoleIdNull to tell the two
			// apart.
			get { return IsRoleIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RoleIdColumn]; }
			set	{ this[_parent.RoleIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field RoleId is NULL, false otherwise</summary>
		public bool IsRoleIdNull()
		{
			return this.IsNull(_parent.RoleIdColumn);
		}
		
		/// <summary>Sets the value of field RoleId to NULL</summary>
		public void SetRoleIdNull()
		{
			this[_parent.RoleIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertDate.<br/></summary>
		public System.String InsertDate
		{
			// Returns the stored text unchanged, or the String default from TypeDefaultValue when
			// the field is NULL.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set	{ this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertDate is NULL, false otherwise</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of field InsertDate to NULL</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.<br/></summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set	{ this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field InsertPersonId is NULL, false otherwise</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of field InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdateDate.<br/></summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set	{ this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdateDate is NULL, false otherwise</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of field UpdateDate to NULL</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.<br/></summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set	{ this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of field UpdatePersonId is NULL, false otherwise</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of field UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
		#endregion
		
	}
}
