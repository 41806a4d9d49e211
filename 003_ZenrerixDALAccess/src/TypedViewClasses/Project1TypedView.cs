using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.Collections;
using System.Data;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;

using SD.LLBLGen.Pro.ORMSupportClasses;
	

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'Project1'.<br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Project1TypedView : TypedViewBase<Project1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Filled by InitClass on construction, or by InitMembers after cloning or deserializing;
		/// row accessors read these fields, so they must never be left unset.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnProjectName;
		private DataColumn _columnConfirmedDate;
		private DataColumn _columnBudget;
		private DataColumn _columnStartDate;
		private DataColumn _columnEndDate;
		private DataColumn _columnDescription;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// Static and shared by every instance, filled once by the static constructor.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must match the number of columns created in InitClass, which is eleven.
		/// </summary>
		private const int AmountOfFields = 11;
	
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type or inheriting types is constructed. </summary>
		static Project1TypedView()
		{
			// Runs before any instance exists, so both hashtables are already filled when the
			// static properties are first read.
			SetupCustomPropertyHashtables();
		}


		/// <summary>Creates a new instance of the Project1TypedView class.</summary>
		public Project1TypedView() : base("Project1")
		{
			InitClass();
		}

		/// <summary>Creates a new instance of the <see cref="Project1TypedView"/> class with serialization info.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		/// <exception cref="ArgumentNullException">When <paramref name="info"/> is null.</exception>
		protected Project1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Without optimized serialization the base class rebuilds the columns but not the
			// cached fields, so they are looked up again by name; with optimization left on, this
			// constructor does not set them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary> Gets the IEntityFields2 object which contains the information about all the fields of this typed view</summary>
		/// <returns>IEntityFields2 object.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of a datarow.</summary>
		/// <param name="rowBuilder">supplied row builder to pass on to the typed datarow</param>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Called by the DataTable row machinery, so every row in this table is a Project1Row.
			return new Project1Row(rowBuilder);
		}
		
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names used in InitClass; adding the same key twice throws
			// when the type is first used.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ProjectName", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ConfirmedDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Budget", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StartDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EndDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes this class by setting up members and fields.</summary>
		protected override void InitClass()
		{
			// Columns are created in this order and added to base.Columns, and InitMembers looks
			// them up again by the same names.
			TableName = "Project1";		
			// 
			// _columnId
			// 
			this._columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			// 
			// _columnProjectName
			// 
			this._columnProjectName = GeneralUtils.CreateTypedDataTableColumn("ProjectName", "ProjectName", typeof(System.String), base.Columns);
			// 
			// _columnConfirmedDate
			// 
			this._columnConfirmedDate = GeneralUtils.CreateTypedDataTableColumn("ConfirmedDate", "ConfirmedDate", typeof(System.String), base.Columns);
			// 
			// _columnBudget
			// 
			this._columnBudget = GeneralUtils.CreateTypedDataTableColumn("Budget", "Budget", typeof(System.Double), base.Columns);
			// 
			// _columnStartDate
			// 
			this._columnStartDate = GeneralUtils.CreateTypedDataTableColumn("StartDate", "StartDate", typeof(System.String), base.Columns);
			// 
			// _columnEndDate
			// 
			this._columnEndDate = GeneralUtils.CreateTypedDataTableColumn("EndDate", "EndDate", typeof(System.String), base.Columns);
			// 
			// _columnDescription
			// 
			this._columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
			// 
			// _columnInsertDate
			// 
			this._columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			// 
			// _columnInsertPersonId
			// 
			this._columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			// 
			// _columnUpdateDate
			// 
			this._columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			// 
			// _columnUpdatePersonId
			// 
			this._columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// OnInitialized runs last so any hook sees all columns and the fields object already
			// in place.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Project1TypedView);
			OnInitialized();
		}
	

		/// <summary> Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// A name missing from Columns gives null here, and row accessors would then fail.
			_columnId = base.Columns["Id"];
			_columnProjectName = base.Columns["ProjectName"];
			_columnConfirmedDate = base.Columns["ConfirmedDate"];
			_columnBudget = base.Columns["Budget"];
			_columnStartDate = base.Columns["StartDate"];
			_columnEndDate = base.Columns["EndDate"];
			_columnDescription = base.Columns["Description"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			
			// The fields object is not carried over by clone or serialization, so it is built
			// again.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Project1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema but not the cached column fields, so InitMembers must
			// run before the clone is used.
			Project1TypedView cloneToReturn = ((Project1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// Lets DataTable create a blank copy of the same typed class, which base.Clone depends
			// on.
			return new Project1TypedView();
		}

		/// <summary> Gets the custom properties hashtable per typed view type.</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary>Gets the custom properties hashtable of this typed view instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// Returns the same static table for every instance, so a change through one instance
			// is seen by all.
			get { return Project1TypedView.CustomProperties;}
		}

		/// <summary> Gets the custom properties hashtable per field of this typed view type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the custom properties hashtable per field of this typed view instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return Project1TypedView.FieldsCustomProperties;}
		}

		/// <summary>Returns the column object belonging to the Id property</summary>
		internal DataColumn IdColumn 
		{
			get { return _columnId;}
		}

		/// <summary>Returns the column object belonging to the ProjectName property</summary>
		internal DataColumn ProjectNameColumn 
		{
			get { return _columnProjectName;}
		}

		/// <summary>Returns the column object belonging to the ConfirmedDate property</summary>
		internal DataColumn ConfirmedDateColumn 
		{
			get { return _columnConfirmedDate;}
		}

		/// <summary>Returns the column object belonging to the Budget property</summary>
		internal DataColumn BudgetColumn 
		{
			get { return _columnBudget;}
		}

		/// <summary>Returns the column object belonging to the StartDate property</summary>
		internal DataColumn StartDateColumn 
		{
			get { return _columnStartDate;}
		}

		/// <summary>Returns the column object belonging to the EndDate property</summary>
		internal DataColumn EndDateColumn 
		{
			get { return _columnEndDate;}
		}

		/// <summary>Returns the column object belonging to the Description property</summary>
		internal DataColumn DescriptionColumn 
		{
			get { return _columnDescription;}
		}

		/// <summary>Returns the column object belonging to the InsertDate property</summary>
		internal DataColumn InsertDateColumn 
		{
			get { return _columnInsertDate;}
		}

		/// <summary>Returns the column object belonging to the InsertPersonId property</summary>
		internal DataColumn InsertPersonIdColumn 
		{
			get { return _columnInsertPersonId;}
		}

		/// <summary>Returns the column object belonging to the UpdateDate property</summary>
		internal DataColumn UpdateDateColumn 
		{
			get { return _columnUpdateDate;}
		}

		/// <summary>Returns the column object belonging to the UpdatePersonId property</summary>
		internal DataColumn UpdatePersonIdColumn 
		{
			get { return _columnUpdatePersonId;}
		}

		/// <summary> Gets the number of rows in this DataTable</summary>
		int ITypedView2.Count
		{
			get
			{
				// Explicit interface member that passes straight through to the row count of the
				// base table.
				return base.Count;
			}
		}
	}
}
