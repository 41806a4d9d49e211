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
	/// Typed view code for the 'PenaltyDue1' view.
	/// </summary>
	[Serializable]
	[DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class PenaltyDue1TypedView : TypedViewBase<PenaltyDue1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Cached column references read by PenaltyDue1Row; rebound by InitMembers after a clone or
		/// deserialization.
		/// </summary>
		private DataColumn _columnDuesId;
		private DataColumn _columnPenaltyId;
		private DataColumn _columnDuesNotPaidAmount;
		private DataColumn _columnDuesDate;
		private DataColumn _columnPartialPenaltyAmount;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Matches the nine columns created in InitClass and the nine field custom property
		/// entries; keep them in step.
		/// </summary>
		private const int AmountOfFields = 9;

		#region Class Constructors
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PenaltyDue1TypedView()
		{
			// Runs once per type; the custom property tables it fills are shared by all instances.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public PenaltyDue1TypedView()
			:base("PenaltyDue1")
		{
			InitClass();
		}
		
		/// <summary>Deserialization constructor</summary>
		protected PenaltyDue1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// Only unoptimized deserialization needs the cached column fields rebound here; the
			// optimized path restores state in the base class.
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
			// Ensures a fill creates PenaltyDue1Row objects, which cast their Table back to this
			// type.
			return new PenaltyDue1Row(rowBuilder);
		}
		
		#region Custom Property Hashtable Setup
		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Static tables filled once; each key must equal a column name used in InitClass.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PenaltyId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesNotPaidAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PartialPenaltyAmount", fieldHashtable);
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
			// The names passed here are the keys InitMembers looks up later, so a rename must be
			// made in both places.
			TableName = "PenaltyDue1";
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", @"DuesId", typeof(System.Int32), this.Columns);
			_columnPenaltyId = GeneralUtils.CreateTypedDataTableColumn("PenaltyId", @"PenaltyId", typeof(System.Int32), this.Columns);
			// Money amounts use Double, so sums of many rows can carry small binary rounding
			// errors.
			_columnDuesNotPaidAmount = GeneralUtils.CreateTypedDataTableColumn("DuesNotPaidAmount", @"DuesNotPaidAmount", typeof(System.Double), this.Columns);
			_columnDuesDate = GeneralUtils.CreateTypedDataTableColumn("DuesDate", @"DuesDate", typeof(System.String), this.Columns);
			_columnPartialPenaltyAmount = GeneralUtils.CreateTypedDataTableColumn("PartialPenaltyAmount", @"PartialPenaltyAmount", typeof(System.Double), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			
			// Field metadata is set before OnInitialized so listeners see a fully built view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyDue1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Columns already exist after a clone or deserialization, so they are fetched by name
			// rather than created again.
			_columnDuesId = this.Columns["DuesId"];
			_columnPenaltyId = this.Columns["PenaltyId"];
			_columnDuesNotPaidAmount = this.Columns["DuesNotPaidAmount"];
			_columnDuesDate = this.Columns["DuesDate"];
			_columnPartialPenaltyAmount = this.Columns["PartialPenaltyAmount"];
			_columnInsertDate = this.Columns["InsertDate"];
			_columnInsertPersonId = this.Columns["InsertPersonId"];
			_columnUpdateDate = this.Columns["UpdateDate"];
			_columnUpdatePersonId = this.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyDue1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// The base clone does not carry the private column fields, so InitMembers rebinds them
			// on the copy.
			PenaltyDue1TypedView cloneToReturn = (PenaltyDue1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Lets DataTable create new tables of this typed class, keeping typed rows and
			// columns.
			return new PenaltyDue1TypedView();
		}

		/// <summary> Gets the custom properties hashtable per type, for this typed view</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		
		/// <summary>
		/// Hidden from designers; returns the same static table as CustomProperties.
		/// </summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get {	return CustomProperties; }}

		/// <summary> Gets the custom properties hashtable per field, for this typed view</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;} }

		/// <summary> Returns the column object belonging to the Typed View column DuesId</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId; } }

		/// <summary> Returns the column object belonging to the Typed View column PenaltyId</summary>
		internal DataColumn PenaltyIdColumn { get { return _columnPenaltyId; } }

		/// <summary> Returns the column object belonging to the Typed View column DuesNotPaidAmount</summary>
		internal DataColumn DuesNotPaidAmountColumn { get { return _columnDuesNotPaidAmount; } }

		/// <summary> Returns the column object belonging to the Typed View column DuesDate</summary>
		internal DataColumn DuesDateColumn { get { return _columnDuesDate; } }

		/// <summary> Returns the column object belonging to the Typed View column PartialPenaltyAmount</summary>
		internal DataColumn PartialPenaltyAmountColumn { get { return _columnPartialPenaltyAmount; } }

		/// <summary> Returns the column object belonging to the Typed View column InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }

		/// <summary> Returns the column object belonging to the Typed View column InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }

		/// <summary> Returns the column object belonging to the Typed View column UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }

		/// <summary> Returns the column object belonging to the Typed View column UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>
		/// Explicit interface member that forwards to the base row count.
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
