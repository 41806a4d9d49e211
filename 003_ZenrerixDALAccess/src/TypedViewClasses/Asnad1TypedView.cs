using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datatable for the view 'Asnad1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategoryAttribute("Code")]
	public class Asnad1TypedView : TypedViewBase<Asnad1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnId;
		private DataColumn _columnCostId;
		private DataColumn _columnComment;
		private DataColumn _columnNoteId;
		private DataColumn _columnRecMoneyId;
		private DataColumn _columnDuesId;
		private DataColumn _columnPersonId;
		private DataColumn _columnIssuedChequeId;
		private DataColumn _columnPersonUnitId;
		private DataColumn _columnProjectId;
		private DataColumn _columnContractId;
		private DataColumn _columnContractTypeId;
		private DataColumn _columnContractPeriodicServiceId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		private const int AmountOfFields = 17;
		#region Class Constructors
		/// <summary>
		/// Runs once per type before first use, so the custom-property tables are shared by every
		/// instance of this view and are never rebuilt per table.
		/// </summary>
		static Asnad1TypedView()
		{
			// Must finish before any constructor runs, because the static CustomProperties
			// accessors hand these tables out directly.
			SetupCustomPropertyHashtables();
		}


		/// <summary>Creates a new instance of the Asnad1TypedView class.</summary>
		public Asnad1TypedView() : base("Asnad1")
		{
			// Builds the columns, field info and table name for a fresh table; every row accessor
			// depends on the column fields this sets.
			InitClass();
		}
		
		/// <summary>Creates a new instance of the Asnad1TypedView class, using the passed in SerializationInfo and StreamingContext instances.</summary>
		/// <param name="info">The SerializationInfo instance containing the information to deserialize this instance.</param>
		/// <param name="context">The StreamingContext instance containing the information to deserialize this instance.</param>
		protected Asnad1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// The column fields are only re-read from the deserialized Columns when no
			// serialization optimization is active; in any other mode this constructor leaves them
			// unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Rebinds the cached column fields by name to the columns restored from the
				// stream, since the fields themselves are not part of the serialized state.
				InitMembers();
			}
		}


		/// <summary>Gets the IEntityFields2 object with the information about the fields of the typed view.</summary>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// Returns the field set built in InitClass or InitMembers; it stays null until one of
			// them has run.
			return _fields;
		}

		/// <summary>Creates a Row IEntity2 implementing instance using the rowbuilder object passed in.</summary>
		/// <param name="rowBuilder">EntityBuilder to use in the entity data lookup for this row.</param>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Rows for this table are always created here, which is what lets Asnad1Row cast its
			// Table back to Asnad1TypedView.
			return new Asnad1Row(rowBuilder);
		}

		/// <summary>
		/// Adds one empty per-field table for each of the 17 view fields, keyed by field name, so
		/// callers can look up any field without a missing-key check.
		/// </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Type-level properties start empty; nothing in this class adds entries to them.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			// Each field gets its own Hashtable instance, so entries added for one field never
			// appear under another.
			Hashtable fieldHashtable = null;
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once in
			// this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NoteId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IssuedChequeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ProjectId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ContractPeriodicServiceId", fieldHashtable);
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
			// The table name set here must match the name passed to the base constructor, or the
			// two will disagree after construction.
			TableName = "Asnad1";
			// The creation order here fixes the column order of the table: Id is column 0 and
			// UpdatePersonId is column 16.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", @"CostId", typeof(System.Int32), base.Columns);
			// Comment is the only free-text column; all the reference columns are Int32.
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns);
			_columnNoteId = GeneralUtils.CreateTypedDataTableColumn("NoteId", @"NoteId", typeof(System.Int32), base.Columns);
			_columnRecMoneyId = GeneralUtils.CreateTypedDataTableColumn("RecMoneyId", @"RecMoneyId", typeof(System.Int32), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", @"DuesId", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), base.Columns);
			_columnIssuedChequeId = GeneralUtils.CreateTypedDataTableColumn("IssuedChequeId", @"IssuedChequeId", typeof(System.Int32), base.Columns);
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), base.Columns);
			_columnProjectId = GeneralUtils.CreateTypedDataTableColumn("ProjectId", @"ProjectId", typeof(System.Int32), base.Columns);
			_columnContractId = GeneralUtils.CreateTypedDataTableColumn("ContractId", @"ContractId", typeof(System.Int32), base.Columns);
			_columnContractTypeId = GeneralUtils.CreateTypedDataTableColumn("ContractTypeId", @"ContractTypeId", typeof(System.Int32), base.Columns);
			_columnContractPeriodicServiceId = GeneralUtils.CreateTypedDataTableColumn("ContractPeriodicServiceId", @"ContractPeriodicServiceId", typeof(System.Int32), base.Columns);
			// InsertDate and UpdateDate are held as strings, not DateTime, so any ordering or
			// comparison on them is textual.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			// The field set is created after the columns, and with the same view type that
			// InitMembers uses, so both paths produce the same field info.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(Zenrerix.DALAccess.TypedViewType.Asnad1TypedView);
			// Called last so that any handler sees a table whose columns and field info are
			// complete.
			OnInitialized();
		}

		/// <summary>Initialize the private member datacolumn objects for the typed table with the information gathered in this instance. Used at deserialization and when a clone is performed.</summary>
		private void InitMembers()
		{
			// The lookups go by column name and return null when a name is missing, so these
			// strings must match the names given in InitClass exactly.
			_columnId = base.Columns["Id"];
			_columnCostId = base.Columns["CostId"];
			_columnComment = base.Columns["Comment"];
			_columnNoteId = base.Columns["NoteId"];
			_columnRecMoneyId = base.Columns["RecMoneyId"];
			_columnDuesId = base.Columns["DuesId"];
			_columnPersonId = base.Columns["PersonId"];
			_columnIssuedChequeId = base.Columns["IssuedChequeId"];
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			_columnProjectId = base.Columns["ProjectId"];
			_columnContractId = base.Columns["ContractId"];
			_columnContractTypeId = base.Columns["ContractTypeId"];
			_columnContractPeriodicServiceId = base.Columns["ContractPeriodicServiceId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// The field set is rebuilt here because it is not carried over by deserialization or
			// cloning.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(Zenrerix.DALAccess.TypedViewType.Asnad1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies only the schema, building the new table through CreateInstance.
			Asnad1TypedView cloneToReturn = (Asnad1TypedView)base.Clone();
			// Re-reads the columns by name so the clone's row accessors use the clone's own
			// columns and never those of this table.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Used by the base DataTable when cloning or copying; returning the typed class keeps
			// the cast in Clone valid.
			return new Asnad1TypedView();
		}

		#endregion

		#region Class Property Declarations
		/// <summary>Returns the custom properties hashtable, used by constructor codes to enrich CustomProperties property at construction.</summary>
		public static System.Collections.Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Returns the custom properties hashtable of this instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return CustomProperties;}}
		/// <summary>Returns the custom fields properties hashtable, used by constructor codes to enrich CustomProperties property on the Fields at construction.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Returns the custom fields hashtable of this instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field CostId</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId; } }
		/// <summary>Returns the column object belonging to the TypedView field Comment</summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Returns the column object belonging to the TypedView field NoteId</summary>
		internal DataColumn NoteIdColumn { get { return _columnNoteId; } }
		/// <summary>Returns the column object belonging to the TypedView field RecMoneyId</summary>
		internal DataColumn RecMoneyIdColumn { get { return _columnRecMoneyId; } }
		/// <summary>Returns the column object belonging to the TypedView field DuesId</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field IssuedChequeId</summary>
		internal DataColumn IssuedChequeIdColumn { get { return _columnIssuedChequeId; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonUnitId</summary>
		internal DataColumn PersonUnitIdColumn { get { return _columnPersonUnitId; } }
		/// <summary>Returns the column object belonging to the TypedView field ProjectId</summary>
		internal DataColumn ProjectIdColumn { get { return _columnProjectId; } }
		/// <summary>Returns the column object belonging to the TypedView field ContractId</summary>
		internal DataColumn ContractIdColumn { get { return _columnContractId; } }
		/// <summary>Returns the column object belonging to the TypedView field ContractTypeId</summary>
		internal DataColumn ContractTypeIdColumn { get { return _columnContractTypeId; } }
		/// <summary>Returns the column object belonging to the TypedView field ContractPeriodicServiceId</summary>
		internal DataColumn ContractPeriodicServiceIdColumn { get { return _columnContractPeriodicServiceId; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>
		/// The explicit ITypedView2 member forwards to the base row count, so both views of the
		/// table report the same number.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

		#endregion
	}
	
	/// <summary>Typed datarow for the typed datatable Asnad1</summary>
	public class Asnad1Row : System.Data.DataRow
	{
		/// <summary>
		/// Held so every accessor can reach the typed column fields without a cast on each access.
		/// </summary>
		private Asnad1TypedView _parent;

		#region Class Constructor

		/// <summary>Create a new Asnad1Row object using the passed rowBuilder object</summary>
		/// <param name="rowBuilder">Object used to construct the row.</param>
		protected internal Asnad1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast holds because rows are only built through NewRowFromBuilder; a row attached
			// to any other table type would throw here.
			_parent = (Asnad1TypedView)this.Table;
		}
		#endregion

		#region Class Property Declarations
	
		#region Id property.<br/>This property represents the value of the TypedView field 'Id'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field Id<br/><br/></summary>
		public System.Int32 Id
		{
			// A DBNull cell reads as the Int32 default of 0 instead of throwing, so a null Id
			// cannot be told apart from a stored 0 without calling IsIdNull.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// The setter always stores a concrete value; clearing the cell back to DBNull is done
			// only through SetIdNull.
			set { this[this._parent.IdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsIdNull()
		{
			// This is the only reliable test for a missing value, since the typed getter hides
			// DBNull behind the default.
			return this.IsNull(this._parent.IdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetIdNull()
		{
			// Convert.DBNull is the marker that IsNull detects; assigning a CLR null would not be
			// the same.
			this[this._parent.IdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region CostId property.<br/>This property represents the value of the TypedView field 'CostId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field CostId<br/><br/></summary>
		public System.Int32 CostId
		{
			// A null CostId reads as 0, so code that treats 0 as "no cost" also matches a null
			// link.
			get { return IsCostIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[this._parent.CostIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsCostIdNull()
		{
			return this.IsNull(this._parent.CostIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetCostIdNull()
		{
			this[this._parent.CostIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region Comment property.<br/>This property represents the value of the TypedView field 'Comment'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field Comment<br/><br/></summary>
		public System.String Comment
		{
			// A null Comment reads as the String default given by TypeDefaultValue instead of
			// DBNull; check IsCommentNull when a missing comment must be told apart from a stored
			// one.
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[this._parent.CommentColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsCommentNull()
		{
			return this.IsNull(this._parent.CommentColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetCommentNull()
		{
			this[this._parent.CommentColumn] = System.Convert.DBNull;
		}
		#endregion

		#region NoteId property.<br/>This property represents the value of the TypedView field 'NoteId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field NoteId<br/><br/></summary>
		public System.Int32 NoteId
		{
			// Same rule as the other reference ids: null reads as 0.
			get { return IsNoteIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.NoteIdColumn]; }
			set { this[this._parent.NoteIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsNoteIdNull()
		{
			return this.IsNull(this._parent.NoteIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetNoteIdNull()
		{
			this[this._parent.NoteIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region RecMoneyId property.<br/>This property represents the value of the TypedView field 'RecMoneyId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field RecMoneyId<br/><br/></summary>
		public System.Int32 RecMoneyId
		{
			// Null reads as 0; IsRecMoneyIdNull tells a missing link apart from a stored 0.
			get { return IsRecMoneyIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RecMoneyIdColumn]; }
			set { this[this._parent.RecMoneyIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsRecMoneyIdNull()
		{
			return this.IsNull(this._parent.RecMoneyIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetRecMoneyIdNull()
		{
			this[this._parent.RecMoneyIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region DuesId property.<br/>This property represents the value of the TypedView field 'DuesId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field DuesId<br/><br/></summary>
		public System.Int32 DuesId
		{
			// Null reads as 0; IsDuesIdNull tells a missing link apart from a stored 0.
			get { return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[this._parent.DuesIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsDuesIdNull()
		{
			return this.IsNull(this._parent.DuesIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetDuesIdNull()
		{
			this[this._parent.DuesIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region PersonId property.<br/>This property represents the value of the TypedView field 'PersonId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field PersonId<br/><br/></summary>
		public System.Int32 PersonId
		{
			// Null reads as 0; use IsPersonIdNull before treating the value as a real person
			// reference.
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[this._parent.PersonIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsPersonIdNull()
		{
			return this.IsNull(this._parent.PersonIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetPersonIdNull()
		{
			this[this._parent.PersonIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region IssuedChequeId property.<br/>This property represents the value of the TypedView field 'IssuedChequeId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field IssuedChequeId<br/><br/></summary>
		public System.Int32 IssuedChequeId
		{
			// Null reads as 0; use IsIssuedChequeIdNull before treating the value as a real cheque
			// reference.
			get { return IsIssuedChequeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IssuedChequeIdColumn]; }
			set { this[this._parent.IssuedChequeIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsIssuedChequeIdNull()
		{
			return this.IsNull(this._parent.IssuedChequeIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetIssuedChequeIdNull()
		{
			this[this._parent.IssuedChequeIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region PersonUnitId property.<br/>This property represents the value of the TypedView field 'PersonUnitId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field PersonUnitId<br/><br/></summary>
		public System.Int32 PersonUnitId
		{
			// Null reads as 0; IsPersonUnitIdNull tells a missing link apart from a stored 0.
			get { return IsPersonUnitIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonUnitIdColumn]; }
			set { this[this._parent.PersonUnitIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsPersonUnitIdNull()
		{
			return this.IsNull(this._parent.PersonUnitIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetPersonUnitIdNull()
		{
			this[this._parent.PersonUnitIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region ProjectId property.<br/>This property represents the value of the TypedView field 'ProjectId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field ProjectId<br/><br/></summary>
		public System.Int32 ProjectId
		{
			// Null reads as 0; IsProjectIdNull tells a missing link apart from a stored 0.
			get { return IsProjectIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ProjectIdColumn]; }
			set { this[this._parent.ProjectIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsProjectIdNull()
		{
			return this.IsNull(this._parent.ProjectIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetProjectIdNull()
		{
			this[this._parent.ProjectIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region ContractId property.<br/>This property represents the value of the TypedView field 'ContractId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field ContractId<br/><br/></summary>
		public System.Int32 ContractId
		{
			// Null reads as 0; IsContractIdNull tells a missing link apart from a stored 0.
			get { return IsContractIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractIdColumn]; }
			set { this[this._parent.ContractIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsContractIdNull()
		{
			return this.IsNull(this._parent.ContractIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetContractIdNull()
		{
			this[this._parent.ContractIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region ContractTypeId property.<br/>This property represents the value of the TypedView field 'ContractTypeId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field ContractTypeId<br/><br/></summary>
		public System.Int32 ContractTypeId
		{
			// Null reads as 0; IsContractTypeIdNull tells a missing link apart from a stored 0.
			get { return IsContractTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractTypeIdColumn]; }
			set { this[this._parent.ContractTypeIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsContractTypeIdNull()
		{
			return this.IsNull(this._parent.ContractTypeIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetContractTypeIdNull()
		{
			this[this._parent.ContractTypeIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region ContractPeriodicServiceId property.<br/>This property represents the value of the TypedView field 'ContractPeriodicServiceId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field ContractPeriodicServiceId<br/><br/></summary>
		public System.Int32 ContractPeriodicServiceId
		{
			// Null reads as 0; IsContractPeriodicServiceIdNull tells a missing link apart from a
			// stored 0.
			get { return IsContractPeriodicServiceIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractPeriodicServiceIdColumn]; }
			set { this[this._parent.ContractPeriodicServiceIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsContractPeriodicServiceIdNull()
		{
			return this.IsNull(this._parent.ContractPeriodicServiceIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetContractPeriodicServiceIdNull()
		{
			this[this._parent.ContractPeriodicServiceIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region InsertDate property.<br/>This property represents the value of the TypedView field 'InsertDate'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field InsertDate<br/><br/></summary>
		public System.String InsertDate
		{
			// The value comes back as the stored string with no date parsing; a null date reads as
			// the String default.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			// Whatever string is assigned is stored unchecked; nothing here validates a date
			// format.
			set { this[this._parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(this._parent.InsertDateColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetInsertDateNull()
		{
			this[this._parent.InsertDateColumn] = System.Convert.DBNull;
		}
		#endregion

		#region InsertPersonId property.<br/>This property represents the value of the TypedView field 'InsertPersonId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field InsertPersonId<br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			// Null reads as 0, the same as any other unset reference id.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[this._parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(this._parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetInsertPersonIdNull()
		{
			this[this._parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#region UpdateDate property.<br/>This property represents the value of the TypedView field 'UpdateDate'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field UpdateDate<br/><br/></summary>
		public System.String UpdateDate
		{
			// Returned as stored text with no parsing; a null cell reads as the String default.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[this._parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(this._parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetUpdateDateNull()
		{
			this[this._parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		#endregion

		#region UpdatePersonId property.<br/>This property represents the value of the TypedView field 'UpdatePersonId'
		/// <summary>Represents the value of the DataColumn mapped on TypedView field UpdatePersonId<br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			// Null reads as 0; IsUpdatePersonIdNull tells apart a row that has never been updated.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[this._parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks if the value in the typed field is DBNull.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(this._parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of the typed field to DBNull.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[this._parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		#endregion

		#endregion
	}
}
