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

	/// <summary>Typed datarow for the typed datatable Call1</summary>
	public class Call1Row : System.Data.DataRow
	{
		/// <summary>
		/// Holds the owning Call1TypedView so the properties can reach its typed columns without
		/// looking them up by name on each access.
		/// </summary>
		private Call1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Call1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Throws InvalidCastException if this row is built for a table that is not a
			// Call1TypedView.
			this._parent = ((Call1TypedView)(this.Table));
		}

		#region Class Property Declarations
		/// <summary> TypedView field 'Id'. </summary>
		public System.Int32 Id
		{
			// NULL comes back as the Int32 default; use IsIdNull to separate "no value" from a
			// real 0.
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

		/// <summary> TypedView field 'PersonId'. </summary>
		public System.Int32 PersonId
		{
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn];}
			set { this[_parent.PersonIdColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'PersonId' is NULL, false otherwise.</summary>
		public bool IsPersonIdNull() 
		{
			return IsNull(_parent.PersonIdColumn);
		}

		/// <summary> Sets the value in the TypedView field PersonId to NULL.</summary>
		public void SetPersonIdNull() 
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'CallDateTime'. </summary>
		public System.String CallDateTime
		{
			// The call time is a string column, so ordering or comparing values here is by text,
			// not by time.
			get { return IsCallDateTimeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CallDateTimeColumn];}
			set { this[_parent.CallDateTimeColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'CallDateTime' is NULL, false otherwise.</summary>
		public bool IsCallDateTimeNull() 
		{
			return IsNull(_parent.CallDateTimeColumn);
		}

		/// <summary> Sets the value in the TypedView field CallDateTime to NULL.</summary>
		public void SetCallDateTimeNull() 
		{
			this[_parent.CallDateTimeColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Number'. </summary>
		public System.String Number
		{
			get { return IsNumberNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NumberColumn];}
			set { this[_parent.NumberColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Number' is NULL, false otherwise.</summary>
		public bool IsNumberNull() 
		{
			return IsNull(_parent.NumberColumn);
		}

		/// <summary> Sets the value in the TypedView field Number to NULL.</summary>
		public void SetNumberNull() 
		{
			this[_parent.NumberColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Answered'. </summary>
		public System.Boolean Answered
		{
			// A NULL Answered reads as the Boolean default, which cannot be told apart from a
			// stored false without IsAnsweredNull.
			get { return IsAnsweredNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AnsweredColumn];}
			set { this[_parent.AnsweredColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Answered' is NULL, false otherwise.</summary>
		public bool IsAnsweredNull() 
		{
			return IsNull(_parent.AnsweredColumn);
		}

		/// <summary> Sets the value in the TypedView field Answered to NULL.</summary>
		public void SetAnsweredNull() 
		{
			this[_parent.AnsweredColumn] = System.Convert.DBNull;
		}

		/// <summary> TypedView field 'Note'. </summary>
		public System.String Note
		{
			get { return IsNoteNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NoteColumn];}
			set { this[_parent.NoteColumn] = value;}
		}

		/// <summary> Returns true if the value in the TypedView field 'Note' is NULL, false otherwise.</summary>
		public bool IsNoteNull() 
		{
			return IsNull(_parent.NoteColumn);
		}

		/// <summary> Sets the value in the TypedView field Note to NULL.</summary>
		public void SetNoteNull() 
		{
			this[_parent.NoteColumn] = System.Convert.DBNull;
		}

		#endregion
	}
	
	/// <summary>Typed DataTable for the Call1 view</summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Call1TypedView : TypedViewBase<Call1Row>, ITypedView2, IOwnedDataSerializable
	{
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnPersonId;
		private System.Data.DataColumn _columnCallDateTime;
		private System.Data.DataColumn _columnNumber;
		private System.Data.DataColumn _columnAnswered;
		private System.Data.DataColumn _columnNote;
		private IEntityFields2 _fields;
		/// <summary>
		/// Shared by every instance of this view; filled once by the static constructor and
		/// returned as the same object from both the static and instance accessors.
		/// </summary>
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must stay equal to the number of columns set up in InitClass and InitMembers, here 6.
		/// </summary>
		private const int AmountOfFields = 6;

		static Call1TypedView()
		{
			// Runs once per AppDomain before any member is used, so the static hashtables are
			// never null when read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public Call1TypedView() : base("Call1")
		{
			InitClass();
		}

		/// <summary>CTor for deserialization.</summary>
		protected Call1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With serialization optimization on, the column fields are left unset here; they are
			// only rebound from the deserialized Columns when no optimization is in use.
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
			// Makes the base table produce Call1Row objects, which is what lets each row cast its
			// Table back to this type.
			return new Call1Row(rowBuilder);
		}

		/// <summary>Populates the hashtables for the typed view type and typed view fields type.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty table; Hashtable.Add throws ArgumentException on a
			// duplicate name, so each field name may appear only once.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CallDateTime", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Number", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Answered", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Note", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Column names passed here are the keys InitMembers later looks up, so renaming one
			// needs the same change in both places.
			TableName = "Call1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), this.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), this.Columns);
			_columnCallDateTime = GeneralUtils.CreateTypedDataTableColumn("CallDateTime", "CallDateTime", typeof(System.String), this.Columns);
			_columnNumber = GeneralUtils.CreateTypedDataTableColumn("Number", "Number", typeof(System.String), this.Columns);
			_columnAnswered = GeneralUtils.CreateTypedDataTableColumn("Answered", "Answered", typeof(System.Boolean), this.Columns);
			_columnNote = GeneralUtils.CreateTypedDataTableColumn("Note", "Note", typeof(System.String), this.Columns);
			// Field metadata comes from the factory by view type, not from the DataColumns, so the
			// two must describe the same fields in the same set.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Call1TypedView);

			// Called last so any handler sees all columns and the field metadata already in place.
			OnInitialized();
		}

		/// <summary>Column initializer for de-serialization and view cloning settings of columns delegating to this instance's columns</summary>
		private void InitMembers()
		{
			// Rebinds the column fields to columns that already exist in this table; the indexer
			// returns null for a name that is absent, which would make the matching row property
			// fail later.
			_columnId = base.Columns["Id"];
			_columnPersonId = base.Columns["PersonId"];
			_columnCallDateTime = base.Columns["CallDateTime"];
			_columnNumber = base.Columns["Number"];
			_columnAnswered = base.Columns["Answered"];
			_columnNote = base.Columns["Note"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Call1TypedView);
		}

		/// <summary>Clones this instance. Base override is not sufficient because the columns aren't cloned that way. Sets all columns delegating to this instance's columns</summary>
		public override DataTable Clone() 
		{
			// base.Clone builds the copy through CreateInstance and copies the schema; InitMembers
			// then points the clone's column fields at its own columns.
			Call1TypedView cloneToReturn = ((Call1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		protected override System.Data.DataTable CreateInstance()
		{
			// Used by DataTable when it needs a fresh table of the same type, for example during
			// Clone; it runs InitClass, so the copy starts with the full column set.
			return new Call1TypedView();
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
		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId;}	}
		/// <summary>Returns the column object belonging to the TypedView field CallDateTime</summary>
		internal DataColumn CallDateTimeColumn { get { return _columnCallDateTime;}	}
		/// <summary>Returns the column object belonging to the TypedView field Number</summary>
		internal DataColumn NumberColumn { get { return _columnNumber;}	}
		/// <summary>Returns the column object belonging to the TypedView field Answered</summary>
		internal DataColumn AnsweredColumn { get { return _columnAnswered;}	}
		/// <summary>Returns the column object belonging to the TypedView field Note</summary>
		internal DataColumn NoteColumn { get { return _columnNote;}	}
		
		/// <summary>
		/// Explicit interface member so ITypedView2 callers get the row count from the base without
		/// a public Count on this class.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
	}
}
