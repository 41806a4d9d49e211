namespace Zenrerix.DALAccess.TypedViewClasses
{
    using System;
    using System.Data;
    using System.Runtime.Serialization;
    using System.ComponentModel;
    using System.Collections;
    using SD.LLBLGen.Pro.ORMSupportClasses;
    using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Typed datarow for the typed datatable CheckBook1</summary>
	public class CheckBook1Row : System.Data.DataRow
	{
		/// <summary>
		/// Keeps the owning CheckBook1TypedView so the row's properties can use its typed columns
		/// directly.
		/// </summary>
		private CheckBook1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal CheckBook1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Throws InvalidCastException if the row builder belongs to a table other than
			// CheckBook1TypedView.
			this._parent = ((CheckBook1TypedView)(this.Table));
		}

		#region Class Property Declarations
		/// <summary> TypedView field 'Id'. </summary>
		public System.Int32 Id
		{
			// A NULL Id returns the Int32 default; call IsIdNull when a real 0 must be
			// distinguished from no value.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];}
			set { this[_parent.IdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Id' is NULL, false otherwise.</summary>
		public bool IsIdNull() 
		{
			return IsNull(_parent.IdColumn);
		}

		/// <summary> Sets the value in the TypedView field Id to NULL.</summary>
		public void SetIdNull() 
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Title'. </summary>
		public System.String Title
		{
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn];}
			set { this[_parent.TitleColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Title' is NULL, false otherwise.</summary>
		public bool IsTitleNull() 
		{
			return IsNull(_parent.TitleColumn);
		}

		/// <summary> Sets the value in the TypedView field Title to NULL.</summary>
		public void SetTitleNull() 
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'AccountId'. </summary>
		public System.Int32 AccountId
		{
			// A NULL account id also reads as 0, so a 0 here does not prove an account with that
			// id.
			get { return IsAccountIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AccountIdColumn];}
			set { this[_parent.AccountIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'AccountId' is NULL, false otherwise.</summary>
		public bool IsAccountIdNull() 
		{
			return IsNull(_parent.AccountIdColumn);
		}

		/// <summary> Sets the value in the TypedView field AccountId to NULL.</summary>
		public void SetAccountIdNull() 
		{
			this[_parent.AccountIdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'IssueDate'. </summary>
		public System.String IssueDate
		{
			// Issue date is held as a string column, so this layer does no date conversion.
			get { return IsIssueDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.IssueDateColumn];}
			set { this[_parent.IssueDateColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'IssueDate' is NULL, false otherwise.</summary>
		public bool IsIssueDateNull() 
		{
			return IsNull(_parent.IssueDateColumn);
		}

		/// <summary> Sets the value in the TypedView field IssueDate to NULL.</summary>
		public void SetIssueDateNull() 
		{
			this[_parent.IssueDateColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'StartNumber'. </summary>
		public System.Int32 StartNumber
		{
			// NULL reads as the Int32 default; with EndNumber also NULL, a row reads as the range
			// 0 to 0, so check IsStartNumberNull and IsEndNumberNull before using the range.
			get { return IsStartNumberNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.StartNumberColumn];}
			set { this[_parent.StartNumberColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'StartNumber' is NULL, false otherwise.</summary>
		public bool IsStartNumberNull() 
		{
			return IsNull(_parent.StartNumberColumn);
		}

		/// <summary> Sets the value in the TypedView field StartNumber to NULL.</summary>
		public void SetStartNumberNull() 
		{
			this[_parent.StartNumberColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'EndNumber'. </summary>
		public System.Int32 EndNumber
		{
			// No check keeps EndNumber at or above StartNumber; both columns accept any Int32
			// independently.
			get { return IsEndNumberNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.EndNumberColumn];}
			set { this[_parent.EndNumberColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'EndNumber' is NULL, false otherwise.</summary>
		public bool IsEndNumberNull() 
		{
			return IsNull(_parent.EndNumberColumn);
		}

		/// <summary> Sets the value in the TypedView field EndNumber to NULL.</summary>
		public void SetEndNumberNull() 
		{
			this[_parent.EndNumberColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'InsertDate'. </summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'InsertDate' is NULL, false otherwise.</summary>
		public bool IsInsertDateNull() 
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary> Sets the value in the TypedView field InsertDate to NULL.</summary>
		public void SetInsertDateNull() 
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'InsertPersonId'. </summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'InsertPersonId' is NULL, false otherwise.</summary>
		public bool IsInsertPersonIdNull() 
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary> Sets the value in the TypedView field InsertPersonId to NULL.</summary>
		public void SetInsertPersonIdNull() 
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'UpdateDate'. </summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'UpdateDate' is NULL, false otherwise.</summary>
		public bool IsUpdateDateNull() 
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary> Sets the value in the TypedView field UpdateDate to NULL.</summary>
		public void SetUpdateDateNull() 
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'UpdatePersonId'. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'UpdatePersonId' is NULL, false otherwise.</summary>
		public bool IsUpdatePersonIdNull() 
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary> Sets the value in the TypedView field UpdatePersonId to NULL.</summary>
		public void SetUpdatePersonIdNull() 
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}

		#endregion
	}
	
	/// <summary>Typed DataTable for the CheckBook1 view</summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class CheckBook1TypedView : TypedViewBase<CheckBook1Row>, ITypedView2, IOwnedDataSerializable
	{
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnTitle;
		private System.Data.DataColumn _columnAccountId;
		private System.Data.DataColumn _columnIssueDate;
		private System.Data.DataColumn _columnStartNumber;
		private System.Data.DataColumn _columnEndNumber;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// Shared across all instances and filled once in the static constructor; the instance
		/// properties hand out these same objects.
		/// </summary>
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must match the ten columns created in InitClass and rebound in InitMembers.
		/// </summary>
		private const int AmountOfFields = 10;

		static CheckBook1TypedView()
		{
			// Runs once before first use so the static property tables are populated before any
			// accessor reads them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public CheckBook1TypedView() : base("CheckBook1")
		{
			InitClass();
		}

		/// <summary>CTor for deserialization.</summary>
		protected CheckBook1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only without serialization optimization are the column fields rebound here from the
			// deserialized Columns collection.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Retrieves all the meta-data about the fields used in this typed view.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new typed row during the build of the datatable when a query is executed.</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Ensures the base table creates CheckBook1Row objects, which the row constructor
			// relies on when casting its Table.
			return new CheckBook1Row(rowBuilder);
		}

		/// <summary>Populates the hashtables for the typed view type and typed view fields type.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a repeated key, so each field name must be listed once;
			// every field starts with an empty property table.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AccountId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IssueDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StartNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EndNumber", fieldHashtable);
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
			// The names given here are the same keys InitMembers reads back; both lists must
			// change together.
			TableName = "CheckBook1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), this.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), this.Columns);
			_columnAccountId = GeneralUtils.CreateTypedDataTableColumn("AccountId", "AccountId", typeof(System.Int32), this.Columns);
			_columnIssueDate = GeneralUtils.CreateTypedDataTableColumn("IssueDate", "IssueDate", typeof(System.String), this.Columns);
			_columnStartNumber = GeneralUtils.CreateTypedDataTableColumn("StartNumber", "StartNumber", typeof(System.Int32), this.Columns);
			_columnEndNumber = GeneralUtils.CreateTypedDataTableColumn("EndNumber", "EndNumber", typeof(System.Int32), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), this.Columns);
			// Field metadata is taken from the factory by view type and must cover the same ten
			// fields as the columns above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CheckBook1TypedView);

			// Raised after all columns and metadata exist, so handlers can rely on them.
			OnInitialized();
		}

		/// <summary>Column initializer for de-serialization and view cloning settings of columns delegating to this instance's columns</summary>
		private void InitMembers()
		{
			// Looks columns up by name in this table; an absent name yields null and the matching
			// row property would then fail on access.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnAccountId = base.Columns["AccountId"];
			_columnIssueDate = base.Columns["IssueDate"];
			_columnStartNumber = base.Columns["StartNumber"];
			_columnEndNumber = base.Columns["EndNumber"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CheckBook1TypedView);
		}

		/// <summary>Clones this instance. Base override is not sufficient because the columns aren't cloned that way. Sets all columns delegating to this instance's columns</summary>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema via CreateInstance, then InitMembers binds the clone's
			// column fields to its own column objects.
			CheckBook1TypedView cloneToReturn = ((CheckBook1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		protected override System.Data.DataTable CreateInstance()
		{
			// Runs the parameterless constructor and so InitClass, giving the new table the full
			// set of ten columns.
			return new CheckBook1TypedView();
		}

		/// <summary>Returns a hashtable with custom properties which are Llblgen Pro specific, not part of the Framework set. These custom properties
		/// are defined in the template set used for code generation</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>Returns the hashtable with custom properties of this TypedView type which are Llblgen Pro specific, not part of the Framework set.
		/// These custom properties are defined in the template set used for code generation</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return CustomProperties;}
		}
		
		/// <summary>Returns a hashtable with hashtables for the fields with custom properties for each field which are Llblgen Pro specific, not part of the Framework set. 
		/// These custom properties are defined in the template set used for code generation</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Returns a hashtable with hashtables for the fields with custom properties for each field which are Llblgen Pro specific, not part of the Framework set. 
		/// These custom properties are defined in the template set used for code generation</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties;}
		}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}	}
		/// <summary>Returns the column object belonging to the TypedView field Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle;}	}
		/// <summary>Returns the column object belonging to the TypedView field AccountId</summary>
		internal DataColumn AccountIdColumn { get { return _columnAccountId;}	}
		/// <summary>Returns the column object belonging to the TypedView field IssueDate</summary>
		internal DataColumn IssueDateColumn { get { return _columnIssueDate;}	}
		/// <summary>Returns the column object belonging to the TypedView field StartNumber</summary>
		internal DataColumn StartNumberColumn { get { return _columnStartNumber;}	}
		/// <summary>Returns the column object belonging to the TypedView field EndNumber</summary>
		internal DataColumn EndNumberColumn { get { return _columnEndNumber;}	}
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}	}
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}	}
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}	}
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}	}
		
		/// <summary>
		/// Implemented explicitly so ITypedView2 callers get the base row count.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
	}
}
