using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
    /// <summary>Typed datatable for the view 'ResidenceRecord1'</summary>
    [Serializable()]
    [ToolboxItem(true)]
    [DesignTimeVisible(true)]
    [DesignerCategory("Code")]
    public class ResidenceRecord1TypedView : TypedViewBase<ResidenceRecord1Row>, ITypedView2, IOwnedDataSerializable {
        /// <summary>
        /// Same structure as the other typed view: fields set in InitClass, rebound by name in
        /// InitMembers after a clone or a plain deserialization.
        /// </summary>
        private DataColumn _columnId;
		private DataColumn _columnChangeDate;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnPersonId;
		private DataColumn _columnPersonUnitId;
		private DataColumn _columnStatusId;
		private DataColumn _columnPersonCount;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;		
		private IEntityFields2 _fields;	        
		private static Hashtable			_customProperties;
		private static Hashtable			_fieldsCustomProperties;

        #region Class Constants
        /// <summary>
        /// Matches the eleven columns in InitClass and the eleven entries in
        /// SetupCustomPropertyHashtables.
        /// </summary>
        private const int AmountOfFields = 11;
        #endregion

			
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static ResidenceRecord1TypedView()
		{
			// Runs once per type, so the shared hashtables exist before any instance uses them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Default CTor</summary>
		public ResidenceRecord1TypedView() : base("ResidenceRecord1")
		{
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance, using the DataSerializationInfo for deserialization purposes</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected ResidenceRecord1TypedView(SerializationInfo info, StreamingContext context) : base(info, context) 
		{ 
			// Only with no serialization optimization do the columns arrive by name through the
			// base constructor and need rebinding; with optimization on, the fields stay unset
			// here.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>returns the likewise named column object</summary>
        internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn ChangeDateColumn { get { return _columnChangeDate; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn PersonUnitIdColumn { get { return _columnPersonUnitId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn StatusIdColumn { get { return _columnStatusId; } }
		/// <summary>returns the likewise named column object</summary>
        internal DataColumn PersonCountColumn { get { return _columnPersonCount; } }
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
			return _fields;
		}
 	
		/// <summary>Creates a new typed row during the build of the DataRow. Is overriden in derived typed view classes.</summary>
		/// <param name="rowBuilder">Row builder.</param>
		/// <returns>new typedview row.</returns>
        protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{ 
			// This is the only place ResidenceRecord1Row instances are created, which guarantees
			// the cast in the row constructor succeeds.
			return new ResidenceRecord1Row(rowBuilder);
		}
				
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
		 	_customProperties = new Hashtable();
		 	_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
		
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key; each field name may appear only once.
			_fieldsCustomProperties.Add("Id", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ChangeDate", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StatusId", fieldHashtable);

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonCount", fieldHashtable);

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
			TableName = "ResidenceRecord1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnChangeDate = GeneralUtils.CreateTypedDataTableColumn("ChangeDate", @"ChangeDate", typeof(System.String), this.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", @"UnitIdnew", typeof(System.Int32), this.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), this.Columns);
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), this.Columns);
			// StatusId and PersonCount are bytes, so stored values must fit in the range 0 to 255.
			_columnStatusId = GeneralUtils.CreateTypedDataTableColumn("StatusId", @"StatusId", typeof(System.Byte), this.Columns);
			_columnPersonCount = GeneralUtils.CreateTypedDataTableColumn("PersonCount", @"PersonCount", typeof(System.Byte), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);

			// Comes after the columns are built; OnInitialized stays last.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ResidenceRecord1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// The names must match those used in InitClass; an unknown name gives null, which
			// breaks row access later.
			_columnId = base.Columns["Id"];
			_columnChangeDate = base.Columns["ChangeDate"];
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			_columnPersonId = base.Columns["PersonId"];
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			_columnStatusId = base.Columns["StatusId"];
			_columnPersonCount = base.Columns["PersonCount"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ResidenceRecord1TypedView);
		}

		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The cloned table has new column objects, so its fields must be rebound before it is
			// returned.
			ResidenceRecord1TypedView cloneToReturn = ((ResidenceRecord1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of a DataTable, mainly used by the Clone method.</summary>
		/// <returns>A new instance of this DataTable type</returns>
		protected override DataTable CreateInstance() 
		{ 
			// Must return this exact type for the cast in Clone.
			return new ResidenceRecord1TypedView();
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
