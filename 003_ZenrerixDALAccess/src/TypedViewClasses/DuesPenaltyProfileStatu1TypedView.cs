using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
    /// <summary>Typed DataTable for the TypedView 'DuesPenaltyProfileStatu1'.<br/><br/></summary>
    [Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
    public class DuesPenaltyProfileStatu1TypedView : TypedViewBase<DuesPenaltyProfileStatu1Row>, ITypedView2, IOwnedDataSerializable
    {
        #region Class Member Declarations
        /// <summary>
        /// Each column field is assigned in InitClass for a new table and looked up by name in
        /// InitMembers after a clone or deserialization, so both must agree on these column names.
        /// </summary>
        private DataColumn _columnId;
        private DataColumn _columnDuesId;
        private DataColumn _columnPenaltyProfileId;
        private DataColumn _columnLastPenaltyDate;
        private DataColumn _columnNumberOfOccurrence;
        /// <summary>
        /// Built from the factory rather than copied, so every instance, clone or deserialized
        /// table holds its own fields object for the same view type.
        /// </summary>
        private IEntityFields2 _fields;
        /// <summary>
        /// Static and shared by every instance of this view; changes made through CustomProperties
        /// are visible to all tables of this type.
        /// </summary>
        private static Hashtable _customProperties;
        private static Hashtable _fieldsCustomProperties;
        /// <summary>
        /// Must match the number of columns created in InitClass and the number of entries added in
        /// SetupCustomPropertyHashtables, which is five.
        /// </summary>
        private const int AmountOfFields = 5;
        /// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
        static DuesPenaltyProfileStatu1TypedView() { SetupCustomPropertyHashtables(); }
        #endregion

        /// <summary>Creates a new instance of the DuesPenaltyProfileStatu1TypedView class</summary>
        public DuesPenaltyProfileStatu1TypedView() : base("DuesPenaltyProfileStatu1") { InitClass(); }

        /// <summary>Deserialization constructor.</summary>
        protected DuesPenaltyProfileStatu1TypedView(SerializationInfo info, StreamingContext context) : base(info, context) 
        {
            // With no serialization optimization the columns are restored by the base, but the
            // private column fields are not, so they are looked up again by name here; without
            // this every typed row accessor would use a null column.
            if (SerializationHelper.Optimization == SerializationOptimization.None)
            {
                InitMembers();
            }
        }

        /// <summary>Retrieves the custom (casted) resultset fields structure. Only available in the generated derived TypedViews, otherwise it will return the TypedView <see cref="IEntityFields2"/> instance.</summary>
        /// <returns>IEntityFields2 with the fields of this TypedView.</returns>
        public virtual IEntityFields2 GetFieldsInfo() { return (_fields); }

        /// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
        /// <param name="rowBuilder">Supplied row builder to pass to the typed row</param>
        /// <returns>the new typed datarow</returns>
        protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new DuesPenaltyProfileStatu1Row(rowBuilder); }

        #region Custom TypedView code
        /// <summary>Fills the hashtables for custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
        private static void SetupCustomPropertyHashtables()
        {
            // Both tables are created empty before any per-field entries are added;
            // CustomProperties stays empty for this view.
            _customProperties = new Hashtable();
            _fieldsCustomProperties = new Hashtable();

            // Each field gets its own empty hashtable, so custom properties set on one field never
            // show up on another.
            Hashtable tmp = new Hashtable();
            // Hashtable.Add throws on a duplicate key, so a field name may be added only once
            // here.
            _fieldsCustomProperties.Add("Id", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("DuesId", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("PenaltyProfileId", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("LastPenaltyDate", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("NumberOfOccurrence", tmp);
        }

        /// <summary>Initializes all DataColumns and defines all DataRelations.</summary>
        protected override void InitClass()
        {
            // The table name must be the view name passed to the base constructor, so that filling
            // and serialization refer to the same table.
            TableName = "DuesPenaltyProfileStatu1";
            _columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
            _columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
            _columnPenaltyProfileId = GeneralUtils.CreateTypedDataTableColumn("PenaltyProfileId", "PenaltyProfileId", typeof(System.Int32), base.Columns);
            // LastPenaltyDate is held as a string, not a DateTime, so callers must parse it
            // themselves and no date comparison happens inside the table.
            _columnLastPenaltyDate = GeneralUtils.CreateTypedDataTableColumn("LastPenaltyDate", "LastPenaltyDate", typeof(System.String), base.Columns);
            _columnNumberOfOccurrence = GeneralUtils.CreateTypedDataTableColumn("NumberOfOccurrence", "NumberOfOccurrence", typeof(System.Int32), base.Columns);
            // The fields object is created after the columns, and OnInitialized runs last, so code
            // hooked to it sees a fully built table.
            _fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesPenaltyProfileStatu1TypedView);
            OnInitialized();
        }

        /// <summary>Initializes the members, after a clone action.</summary>
        private void InitMembers()
        {
            // Indexing Columns by a name that is absent returns null rather than throwing, so a
            // renamed column in InitClass leaves its field null here.
            _columnId = base.Columns["Id"];
            _columnDuesId = base.Columns["DuesId"];
            _columnPenaltyProfileId = base.Columns["PenaltyProfileId"];
            _columnLastPenaltyDate = base.Columns["LastPenaltyDate"];
            _columnNumberOfOccurrence = base.Columns["NumberOfOccurrence"];
            _fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesPenaltyProfileStatu1TypedView);
        }
        
        /// <summary>Clones this instance.</summary>
        /// <returns>A clone of this instance</returns>
        public override DataTable Clone() 
        {
            // The base clone copies the schema but not the private column fields, which still
            // point at the columns of the source table; InitMembers rebinds them to the clone's
            // own columns.
            DuesPenaltyProfileStatu1TypedView cloneToReturn = (DuesPenaltyProfileStatu1TypedView)base.Clone(); 
            cloneToReturn.InitMembers();
            return cloneToReturn;
        }

        /// <summary>Creates a new instance of the DataTable class.</summary>
        /// <returns>a new instance of a datatable with this schema.</returns>
        protected override DataTable CreateInstance() { return new DuesPenaltyProfileStatu1TypedView(); }

        /// <summary>Gets the custom property hashtable which will contain all custom properties with their values for this TypedView..</summary>
        public static Hashtable CustomProperties { get { return _customProperties; } }

        /// <summary>Gets the custom property hashtable which will contain all custom properties per field with their values for the fields of this TypedView..</summary>
        public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties; } }
        #endregion

        #region Class Property Declarations

        /// <summary>Gets a hashtable with custom properties. Name is name of the entity, value could be object or a hashtable again, with custom properties for that field.</summary>
        [Browsable(false)]
        public virtual Hashtable CustomPropertiesOfType { get { return DuesPenaltyProfileStatu1TypedView.CustomProperties; } }

        /// <summary>Gets a hashtable with hashtables which represent per field the custom properties.</summary>
        [Browsable(false)]
        public virtual Hashtable FieldsCustomPropertiesOfType { get { return DuesPenaltyProfileStatu1TypedView.FieldsCustomProperties; } }


        /// <summary>Returns the column object belonging to the TypedView field Id</summary>
        internal DataColumn IdColumn { get { return _columnId; } }
        /// <summary>Returns the column object belonging to the TypedView field DuesId</summary>
        internal DataColumn DuesIdColumn { get { return _columnDuesId; } }
        /// <summary>Returns the column object belonging to the TypedView field PenaltyProfileId</summary>
        internal DataColumn PenaltyProfileIdColumn { get { return _columnPenaltyProfileId; } }
        /// <summary>Returns the column object belonging to the TypedView field LastPenaltyDate</summary>
        internal DataColumn LastPenaltyDateColumn { get { return _columnLastPenaltyDate; } }
        /// <summary>Returns the column object belonging to the TypedView field NumberOfOccurrence</summary>
        internal DataColumn NumberOfOccurrenceColumn { get { return _columnNumberOfOccurrence; } }
        /// <summary>
        /// Explicit implementation so the interface count comes from the table's own Count.
        /// </summary>
        int ITypedView2.Count { get { return this.Count; } }
        #endregion
    }
}
