using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
    /// <summary>Typed DataTable for the TypedView 'DuesType1'.<br/><br/></summary>
    [Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
    public class DuesType1TypedView : TypedViewBase<DuesType1Row>, ITypedView2, IOwnedDataSerializable
    {
        #region Class Member Declarations
        /// <summary>
        /// Each column field is assigned in InitClass for a new table and looked up by name in
        /// InitMembers after a clone or deserialization, so both must agree on these column names.
        /// </summary>
        private DataColumn _columnId;
        private DataColumn _columnTitle;
        private DataColumn _columnInsertDate;
        private DataColumn _columnInsertPersonId;
        private DataColumn _columnUpdateDate;
        private DataColumn _columnUpdatePersonId;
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
        /// SetupCustomPropertyHashtables, which is six.
        /// </summary>
        private const int AmountOfFields = 6;
        /// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
        static DuesType1TypedView() { SetupCustomPropertyHashtables(); }
        #endregion

        /// <summary>Creates a new instance of the DuesType1TypedView class</summary>
        public DuesType1TypedView() : base("DuesType1") { InitClass(); }

        /// <summary>Deserialization constructor.</summary>
        protected DuesType1TypedView(SerializationInfo info, StreamingContext context) : base(info, context) 
        {
            // With no serialization optimization the base restores the columns but not the private
            // column fields, so they are looked up again by name; without this every typed row
            // accessor would use a null column.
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
        protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new DuesType1Row(rowBuilder); }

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
            _fieldsCustomProperties.Add("Title", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("InsertDate", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("InsertPersonId", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("UpdateDate", tmp);
            tmp = new Hashtable();
            _fieldsCustomProperties.Add("UpdatePersonId", tmp);
        }

        /// <summary>Initializes all DataColumns and defines all DataRelations.</summary>
        protected override void InitClass()
        {
            // The table name must be the view name passed to the base constructor, so that filling
            // and serialization refer to the same table.
            TableName = "DuesType1";
            _columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
            _columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", "Title", typeof(System.String), base.Columns);
            // InsertDate and UpdateDate are held as strings, not DateTime, so ordering or
            // comparing them here is by text, not by date.
            _columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
            _columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
            _columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
            _columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
            // The fields object is created after the columns, and OnInitialized runs last, so code
            // hooked to it sees a fully built table.
            _fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesType1TypedView);
            OnInitialized();
        }

        /// <summary>Initializes the members, after a clone action.</summary>
        private void InitMembers()
        {
            // Indexing Columns by a name that is absent returns null rather than throwing, so a
            // renamed column in InitClass leaves its field null here.
            _columnId = base.Columns["Id"];
            _columnTitle = base.Columns["Title"];
            _columnInsertDate = base.Columns["InsertDate"];
            _columnInsertPersonId = base.Columns["InsertPersonId"];
            _columnUpdateDate = base.Columns["UpdateDate"];
            _columnUpdatePersonId = base.Columns["UpdatePersonId"];
            _fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.DuesType1TypedView);
        }
        
        /// <summary>Clones this instance.</summary>
        /// <returns>A clone of this instance</returns>
        public override DataTable Clone() 
        {
            // The base clone copies the schema but not the private column fields, which still
            // point at the source table's columns; InitMembers rebinds them to the clone.
            DuesType1TypedView cloneToReturn = (DuesType1TypedView)base.Clone(); 
            cloneToReturn.InitMembers();
            return cloneToReturn;
        }

        /// <summary>Creates a new instance of the DataTable class.</summary>
        /// <returns>a new instance of a datatable with this schema.</returns>
        protected override DataTable CreateInstance() { return new DuesType1TypedView(); }

        /// <summary>Gets the custom property hashtable which will contain all custom properties with their values for this TypedView..</summary>
        public static Hashtable CustomProperties { get { return _customProperties; } }

        /// <summary>Gets the custom property hashtable which will contain all custom properties per field with their values for the fields of this TypedView..</summary>
        public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties; } }
        #endregion

        #region Class Property Declarations

        /// <summary>Gets a hashtable with custom properties. Name is name of the entity, value could be object or a hashtable again, with custom properties for that field.</summary>
        [Browsable(false)]
        public virtual Hashtable CustomPropertiesOfType { get { return DuesType1TypedView.CustomProperties; } }

        /// <summary>Gets a hashtable with hashtables which represent per field the custom properties.</summary>
        [Browsable(false)]
        public virtual Hashtable FieldsCustomPropertiesOfType { get { return DuesType1TypedView.FieldsCustomProperties; } }


        /// <summary>Returns the column object belonging to the TypedView field Id</summary>
        internal DataColumn IdColumn { get { return _columnId; } }
        /// <summary>Returns the column object belonging to the TypedView field Title</summary>
        internal DataColumn TitleColumn { get { return _columnTitle; } }
        /// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
        internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
        /// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
        internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
        /// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
        internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
        /// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
        internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
        /// <summary>
        /// Explicit implementation so the interface count comes from the table's own Count.
        /// </summary>
        int ITypedView2.Count { get { return this.Count; } }
        #endregion
    }
}
