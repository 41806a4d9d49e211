using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
    /// <summary>Typed datatable for the view 'RecurringDue1'</summary>
    [Serializable()]
    [ToolboxItem(true)]
    [DesignTimeVisible(true)]
    [DesignerCategory("Code")]
    public class RecurringDue1TypedView : TypedViewBase<RecurringDue1Row>, ITypedView2, IOwnedDataSerializable {
        /// <summary>
        /// The column fields are assigned in InitClass for a new table and rebound by name in
        /// InitMembers after a clone or a plain deserialization; every row accessor reads them
        /// through the parent table, so a field left null makes each row access fail.
        /// </summary>
        private DataColumn _columnId;
		private DataColumn _columnAmount;
		private DataColumn _columnComments;
		private DataColumn _columnPersonId;
		private DataColumn _columnPersonUnitId;
		private DataColumn _columnFromDate;
		private DataColumn _columnToDate;
		private DataColumn _columnAdditionalTitle;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnDuesKindId;
		private DataColumn _columnGroupId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;		
		/// <summary>
		/// Field metadata for the view, rebuilt from the factory in both InitClass and InitMembers
		/// so a cloned or deserialized table has its own instance.
		/// </summary>
		private IEntityFields2 _fields;	        
		/// <summary>
		/// Type-wide tables shared by every instance of this view; they are filled once by the
		/// static constructor and handed out through the static and instance properties below.
		/// </summary>
		private static Hashtable			_customProperties;
		private static Hashtable			_fieldsCustomProperties;

        #region Class Constants
        /// <summary>
        /// Matches the fifteen columns created in InitClass and the fifteen field entries added in
        /// SetupCustomPropertyHashtables; a column added in one place needs adding in all three.
        /// </summary>
        private const int AmountOfFields = 15;
        #endregion

			
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static RecurringDue1TypedView()
		{
			// Runs once per type, before first use, so the shared hashtables exist before any
			// instance or static property reads them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Default CTor</summary>
		public RecurringDue1TypedView() : base("RecurringDue1")
		{
			// Builds the fifteen typed columns; without this call the table has no columns and the
			// row accessors would see null column references.
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance, using the DataSerializationInfo for deserialization purposes</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected RecurringDue1TypedView(SerializationInfo info, StreamingContext context) : base(info, context) 
		{ 
			// Only with no serialization optimization do the columns arrive by name through the
			// base constructor and need rebinding to the fields here; with optimization on, this
			// constructor leaves the fields unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>returns the likewise named column object</summary>
        internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn CommentsColumn { get { return _columnComments; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn PersonUnitIdColumn { get { return _columnPersonUnitId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn FromDateColumn { get { return _columnFromDate; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn ToDateColumn { get { return _columnToDate; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn AdditionalTitleColumn { get { return _columnAdditionalTitle; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn DuesKindIdColumn { get { return _columnDuesKindId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }

		/// <summary>Gets the number of rows in this typed view</summary>
		int ITypedView2.Count {  get { return base.Count;} }
		/// <summary>Returns a IEntityFields2 implementation, mapped on the typedview's columns.</summary>
		/// <returns>instance to a IEntityFields2</returns>
		/// <remarks>Implementation of interface function GetFieldsInfo.</remarks>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Returns the same instance on every call; callers share it rather than get a copy.
			return _fields;
		}
 	
		/// <summary>Creates a new typed row during the build of the DataRow. Is overriden in derived typed view classes.</summary>
		/// <param name="rowBuilder">Row builder.</param>
		/// <returns>new typedview row.</returns>
        protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{ 
			// Every row this table creates is a RecurringDue1Row, which is what lets the row
			// constructor cast its Table to this type.
			return new RecurringDue1Row(rowBuilder);
		}
				
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
		 	// The type-level table stays empty; only per-field entries are added below.
		 	_customProperties = new Hashtable();
		 	_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
		
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a repeated key, so each field name may appear only once
			// here; the keys follow the column names used in InitClass.
			_fieldsCustomProperties.Add("Id", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comments", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FromDate", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ToDate", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AdditionalTitle", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesKindId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);

		}
		
		/// <summary>Initialize the datastructures.</summary>
		protected override void InitClass()
		{
			// The table name must stay equal to the name passed to the base constructor and used
			// in the field factory call below.
			TableName = "RecurringDue1";		
			// The first argument is the column name that InitMembers later looks up with
			// base.Columns; renaming it here without renaming it there leaves the field null after
			// a clone.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), this.Columns);
			_columnComments = GeneralUtils.CreateTypedDataTableColumn("Comments", @"Comments", typeof(System.String), this.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), this.Columns);
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), this.Columns);
			// Date values in this view are typed as strings, so no date parsing or comparison
			// happens at this layer.
			_columnFromDate = GeneralUtils.CreateTypedDataTableColumn("FromDate", @"FromDate", typeof(System.String), this.Columns);
			_columnToDate = GeneralUtils.CreateTypedDataTableColumn("ToDate", @"ToDate", typeof(System.String), this.Columns);
			_columnAdditionalTitle = GeneralUtils.CreateTypedDataTableColumn("AdditionalTitle", @"AdditionalTitle", typeof(System.String), this.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", @"UnitIdnew", typeof(System.Int32), this.Columns);
			_columnDuesKindId = GeneralUtils.CreateTypedDataTableColumn("DuesKindId", @"DuesKindId", typeof(System.Int32), this.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);

			// Must come after all columns are created, and OnInitialized must stay last so any
			// handler sees a fully built table.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecurringDue1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Looks columns up by the names given in InitClass; DataColumnCollection returns null
			// for an unknown name instead of throwing, so a mismatch shows up only later as a
			// failed row access.
			_columnId = base.Columns["Id"];
			_columnAmount = base.Columns["Amount"];
			_columnComments = base.Columns["Comments"];
			_columnPersonId = base.Columns["PersonId"];
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			_columnFromDate = base.Columns["FromDate"];
			_columnToDate = base.Columns["ToDate"];
			_columnAdditionalTitle = base.Columns["AdditionalTitle"];
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			_columnDuesKindId = base.Columns["DuesKindId"];
			_columnGroupId = base.Columns["GroupId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecurringDue1TypedView);
		}

		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone builds the copy through CreateInstance, but its columns are new objects,
			// so the fields must be rebound to the clone's own columns before it is returned.
			RecurringDue1TypedView cloneToReturn = ((RecurringDue1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of a DataTable, mainly used by the Clone method.</summary>
		/// <returns>A new instance of this DataTable type</returns>
		protected override DataTable CreateInstance() 
		{ 
			// Must return this exact type so the cast in Clone succeeds.
			return new RecurringDue1TypedView();
		}


		#region Custom Properties
		/// <summary>Returns the hashtable with the custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties { get {return _customProperties;}}
		
		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties { get {return _fieldsCustomProperties;}}
		
		/// <summary>Returns the hashtable with the custom properties for this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get {return CustomProperties;}}

		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get {return FieldsCustomProperties;}}
		#endregion
	}
}
