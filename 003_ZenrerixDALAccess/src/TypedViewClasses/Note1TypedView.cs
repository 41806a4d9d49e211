namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using System.Collections;
	using System.Data;
	using System.ComponentModel;
	using System.Runtime.Serialization;
	using System.Data.SqlTypes;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.TypedViewClasses;
	using SD.LLBLGen.Pro.ORMSupportClasses;

	/// <summary>
	/// Typed view code for the 'Note1' view.
	/// </summary>
	[Serializable]
	[DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class Note1TypedView : TypedViewBase<Note1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Cached column references used by the Note1Row accessors; they must be reassigned
		/// whenever the column collection is rebuilt, as in InitMembers.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnBody;
		private DataColumn _columnShowInStart;
		private DataColumn _columnReminderDate;
		private DataColumn _columnReminderDaysBefore;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Matches the ten columns created in InitClass and the ten entries in the field custom
		/// property table; keep all three in step when adding a column.
		/// </summary>
		private const int AmountOfFields = 10;

		#region Class Constructors
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static Note1TypedView()
		{
			// Runs once per type, so the custom property tables are shared by every instance of
			// this view.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public Note1TypedView()
			:base("Note1")
		{
			InitClass();
		}
		
		/// <summary>Deserialization constructor</summary>
		protected Note1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// With optimized serialization the base class restores the table itself, so the cached
			// column fields are rebound only in the unoptimized case.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// typed datatables have to initialize themselves upon deserialization
				InitMembers();
			}
		}
		#endregion
		
		/// <summary>Returns the IEntityFields object for this view.</summary>
		/// <returns>IEntityFields object, which contains information about the Fields in this view.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <returns>The new typed datarow</returns>
		/// <param name="rowBuilder">DataRowBuilder object to use for building the row.</param>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Makes a DataAdapter fill produce Note1Row objects, which the row accessors rely on
			// through their cast of Table.
			return new Note1Row(rowBuilder);
		}
		
		#region Custom Property Hashtable Setup
		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are static and filled only here; every field name added below must match
			// a column name created in InitClass.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Body", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ShowInStart", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReminderDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReminderDaysBefore", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		#endregion
		
		/// <summary>Initializes the typed view</summary>
		protected override void InitClass()
		{
			// Column names given here are the keys InitMembers uses later; renaming one needs the
			// matching change there and in the custom property setup.
			TableName = "Note1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), this.Columns);
			_columnBody = GeneralUtils.CreateTypedDataTableColumn("Body", @"Body", typeof(System.String), this.Columns);
			_columnShowInStart = GeneralUtils.CreateTypedDataTableColumn("ShowInStart", @"ShowInStart", typeof(System.Boolean), this.Columns);
			_columnReminderDate = GeneralUtils.CreateTypedDataTableColumn("ReminderDate", @"ReminderDate", typeof(System.String), this.Columns);
			_columnReminderDaysBefore = GeneralUtils.CreateTypedDataTableColumn("ReminderDaysBefore", @"ReminderDaysBefore", typeof(System.Int16), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			
			// Field metadata is created after the columns and before OnInitialized, so handlers of
			// that event see a complete view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Note1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Looks columns up by name instead of creating them, because after a clone or
			// deserialization they already exist in Columns.
			_columnId = this.Columns["Id"];
			_columnTitle = this.Columns["Title"];
			_columnBody = this.Columns["Body"];
			_columnShowInStart = this.Columns["ShowInStart"];
			_columnReminderDate = this.Columns["ReminderDate"];
			_columnReminderDaysBefore = this.Columns["ReminderDaysBefore"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Note1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone copies the schema but not the cached private column fields, so they
			// are rebound on the copy before it is returned.
			Note1TypedView cloneToReturn = (Note1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Lets DataTable create copies of the right typed class, so clones and new tables keep
			// the typed columns and rows.
			return new Note1TypedView();
		}

		/// <summary> Gets the custom properties hashtable per type, for this typed view</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		
		/// <summary>
		/// Hidden from designers; it exposes the same static table as CustomProperties for callers
		/// that only hold an instance.
		/// </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get {	return CustomProperties; }}

		/// <summary> Gets the custom properties hashtable per field, for this typed view</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;} }

		/// <summary> Returns the column object belonging to the Typed View column Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }

		/// <summary> Returns the column object belonging to the Typed View column Title</summary>
		internal DataColumn TitleColumn { get { return _columnTitle; } }

		/// <summary> Returns the column object belonging to the Typed View column Body</summary>
		internal DataColumn BodyColumn { get { return _columnBody; } }

		/// <summary> Returns the column object belonging to the Typed View column ShowInStart</summary>
		internal DataColumn ShowInStartColumn { get { return _columnShowInStart; } }

		/// <summary> Returns the column object belonging to the Typed View column ReminderDate</summary>
		internal DataColumn ReminderDateColumn { get { return _columnReminderDate; } }

		/// <summary> Returns the column object belonging to the Typed View column ReminderDaysBefore</summary>
		internal DataColumn ReminderDaysBeforeColumn { get { return _columnReminderDaysBefore; } }

		/// <summary> Returns the column object belonging to the Typed View column InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }

		/// <summary> Returns the column object belonging to the Typed View column InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }

		/// <summary> Returns the column object belonging to the Typed View column UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }

		/// <summary> Returns the column object belonging to the Typed View column UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit implementation so the interface member reports the base row count without
		/// adding a public member.
		/// </summary>
		int ITypedView2.Count 
		{ 
			get
			{
				return base.Count;
			}
		}
	}
}
