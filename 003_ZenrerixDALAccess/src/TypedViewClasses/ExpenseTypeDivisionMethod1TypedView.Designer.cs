namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.Data;
	using System.Xml.Serialization;
	using System.Xml.Schema;
	using System.Runtime.Serialization;
	using System.ComponentModel;
	using System.Collections;
	
	using SD.LLBLGen.Pro.ORMSupportClasses;

	/// <summary>Represents a strong typed in-memory cache of data.</summary>
	[global::System.Serializable()]
	[global::System.ComponentModel.DesignerCategoryAttribute("Code")]
	[global::System.ComponentModel.ToolboxItem(true)]
	[global::System.ComponentModel.DesignTimeVisible(true)]
	public partial class ExpenseTypeDivisionMethod1TypedView : TypedViewBase<TypedViewClasses.ExpenseTypeDivisionMethod1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn columnCostKindId;
		private DataColumn columnGroupId;
		private DataColumn columnByUnitCountForAllUnit;
		private DataColumn columnByMetrazhForAllUnit;
		private DataColumn columnByPersonForAllUnit;
		private DataColumn columnByStageForAllUnit;
		private DataColumn columnByPersonStageForAllUnit;
		private DataColumn columnByUnitCountForNonemptyUnit;
		private DataColumn columnByMetrazhForNonemptyUnit;
		private DataColumn columnByPersonForNonemptyUnit;
		private DataColumn columnByStageForNonemptyUnit;
		private DataColumn columnByPersonStageForNonemptyUnit;
		private DataColumn columnByUnitCountForSpecifiedUnits;
		private DataColumn columnByMetrazhForSpecifiedUnits;
		private DataColumn columnByPersonForSpecifiedUnits;
		private DataColumn columnByStageForSpecifiedUnits;
		private DataColumn columnByPersonStageForSpecifiedUnits;
		private DataColumn columnCalcForEmptyUnit;
		private DataColumn columnCalcForNonEmptyUnit;
		private DataColumn columnCalcForSomeUnit;
		private DataColumn columnCalcForEmptyUnitPercent;
		private DataColumn columnCalcForNonEmptyUnitPercent;
		private DataColumn columnCalcForSomeUnitPercent;
		private DataColumn columnCalcForEmptyUnitWeight;
		private DataColumn columnInsertDate;
		private DataColumn columnInsertPersonId;
		private DataColumn columnUpdateDate;
		private DataColumn columnUpdatePersonId;
		private DataColumn columnDivideSubscriptionSeparately;
		private global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;

		#region Class Constructor

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static ExpenseTypeDivisionMethod1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Creates a new typed view object and fills it with the requested data.</summary>
		public ExpenseTypeDivisionMethod1TypedView() 
			: base("ExpenseTypeDivisionMethod1")
		{
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethod1TypedView"/> class.</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		protected ExpenseTypeDivisionMethod1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			if(SerializationHelper.Optimization == SerializationOptimization.Fast)
			{
				InitMembers();
			}
		}
		#endregion

		/// <summary>Gets the fields object, implementing IEntityFields2 on this typed view, so it contains all the field objects this typed view has.</summary>
		/// <returns>the fields object providing info about fields in this typed view</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return fields;
		}

		/// <summary>Creates a new, empty strong-typed DataRow. </summary>
		/// <param name="rowBuilder">An instance of DataRowBuilder.</param>
		/// <returns>A new, empty strong-typed DataRow.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			return new ExpenseTypeDivisionMethod1Row(rowBuilder);
		}

		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable customPropertyHashtable = null;

			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByUnitCountForAllUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByMetrazhForAllUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonForAllUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByStageForAllUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonStageForAllUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByUnitCountForNonemptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByMetrazhForNonemptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonForNonemptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByStageForNonemptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonStageForNonemptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByUnitCountForSpecifiedUnits", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByMetrazhForSpecifiedUnits", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonForSpecifiedUnits", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByStageForSpecifiedUnits", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ByPersonStageForSpecifiedUnits", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForEmptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForNonEmptyUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForSomeUnit", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForEmptyUnitPercent", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForNonEmptyUnitPercent", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForSomeUnitPercent", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CalcForEmptyUnitWeight", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DivideSubscriptionSeparately", customPropertyHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			TableName = "ExpenseTypeDivisionMethod1";
			this.columnCostKindId = base.Columns.Add("CostKindId", typeof(System.Int32));
			this.columnGroupId = base.Columns.Add("GroupId", typeof(System.Int32));
			this.columnByUnitCountForAllUnit = base.Columns.Add("ByUnitCountForAllUnit", typeof(System.Byte));
			this.columnByMetrazhForAllUnit = base.Columns.Add("ByMetrazhForAllUnit", typeof(System.Byte));
			this.columnByPersonForAllUnit = base.Columns.Add("ByPersonForAllUnit", typeof(System.Byte));
			this.columnByStageForAllUnit = base.Columns.Add("ByStageForAllUnit", typeof(System.Byte));
			this.columnByPersonStageForAllUnit = base.Columns.Add("ByPersonStageForAllUnit", typeof(System.Byte));
			this.columnByUnitCountForNonemptyUnit = base.Columns.Add("ByUnitCountForNonemptyUnit", typeof(System.Byte));
			this.columnByMetrazhForNonemptyUnit = base.Columns.Add("ByMetrazhForNonemptyUnit", typeof(System.Byte));
			this.columnByPersonForNonemptyUnit = base.Columns.Add("ByPersonForNonemptyUnit", typeof(System.Byte));
			this.columnByStageForNonemptyUnit = base.Columns.Add("ByStageForNonemptyUnit", typeof(System.Byte));
			this.columnByPersonStageForNonemptyUnit = base.Columns.Add("ByPersonStageForNonemptyUnit", typeof(System.Byte));
			this.columnByUnitCountForSpecifiedUnits = base.Columns.Add("ByUnitCountForSpecifiedUnits", typeof(System.Byte));
			this.columnByMetrazhForSpecifiedUnits = base.Columns.Add("ByMetrazhForSpecifiedUnits", typeof(System.Byte));
			this.columnByPersonForSpecifiedUnits = base.Columns.Add("ByPersonForSpecifiedUnits", typeof(System.Byte));
			this.columnByStageForSpecifiedUnits = base.Columns.Add("ByStageForSpecifiedUnits", typeof(System.Byte));
			this.columnByPersonStageForSpecifiedUnits = base.Columns.Add("ByPersonStageForSpecifiedUnits", typeof(System.Byte));
			this.columnCalcForEmptyUnit = base.Columns.Add("CalcForEmptyUnit", typeof(System.Boolean));
			this.columnCalcForNonEmptyUnit = base.Columns.Add("CalcForNonEmptyUnit", typeof(System.Boolean));
			this.columnCalcForSomeUnit = base.Columns.Add("CalcForSomeUnit", typeof(System.Boolean));
			this.columnCalcForEmptyUnitPercent = base.Columns.Add("CalcForEmptyUnitPercent", typeof(System.Int32));
			this.columnCalcForNonEmptyUnitPercent = base.Columns.Add("CalcForNonEmptyUnitPercent", typeof(System.Int32));
			this.columnCalcForSomeUnitPercent = base.Columns.Add("CalcForSomeUnitPercent", typeof(System.Int32));
			this.columnCalcForEmptyUnitWeight = base.Columns.Add("CalcForEmptyUnitWeight", typeof(System.Int32));
			this.columnInsertDate = base.Columns.Add("InsertDate", typeof(System.String));
			this.columnInsertPersonId = base.Columns.Add("InsertPersonId", typeof(System.Int32));
			this.columnUpdateDate = base.Columns.Add("UpdateDate", typeof(System.String));
			this.columnUpdatePersonId = base.Columns.Add("UpdatePersonId", typeof(System.Int32));
			this.columnDivideSubscriptionSeparately = base.Columns.Add("DivideSubscriptionSeparately", typeof(System.Boolean));
			this.fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeDivisionMethod1TypedView);
			OnInitialized();
		}


		/// <summary>Initializes the member variables of this typed view.</summary>
		private void InitMembers()
		{
			this.columnCostKindId = base.Columns["CostKindId"];
			this.columnGroupId = base.Columns["GroupId"];
			this.columnByUnitCountForAllUnit = base.Columns["ByUnitCountForAllUnit"];
			this.columnByMetrazhForAllUnit = base.Columns["ByMetrazhForAllUnit"];
			this.columnByPersonForAllUnit = base.Columns["ByPersonForAllUnit"];
			this.columnByStageForAllUnit = base.Columns["ByStageForAllUnit"];
			this.columnByPersonStageForAllUnit = base.Columns["ByPersonStageForAllUnit"];
			this.columnByUnitCountForNonemptyUnit = base.Columns["ByUnitCountForNonemptyUnit"];
			this.columnByMetrazhForNonemptyUnit = base.Columns["ByMetrazhForNonemptyUnit"];
			this.columnByPersonForNonemptyUnit = base.Columns["ByPersonForNonemptyUnit"];
			this.columnByStageForNonemptyUnit = base.Columns["ByStageForNonemptyUnit"];
			this.columnByPersonStageForNonemptyUnit = base.Columns["ByPersonStageForNonemptyUnit"];
			this.columnByUnitCountForSpecifiedUnits = base.Columns["ByUnitCountForSpecifiedUnits"];
			this.columnByMetrazhForSpecifiedUnits = base.Columns["ByMetrazhForSpecifiedUnits"];
			this.columnByPersonForSpecifiedUnits = base.Columns["ByPersonForSpecifiedUnits"];
			this.columnByStageForSpecifiedUnits = base.Columns["ByStageForSpecifiedUnits"];
			this.columnByPersonStageForSpecifiedUnits = base.Columns["ByPersonStageForSpecifiedUnits"];
			this.columnCalcForEmptyUnit = base.Columns["CalcForEmptyUnit"];
			this.columnCalcForNonEmptyUnit = base.Columns["CalcForNonEmptyUnit"];
			this.columnCalcForSomeUnit = base.Columns["CalcForSomeUnit"];
			this.columnCalcForEmptyUnitPercent = base.Columns["CalcForEmptyUnitPercent"];
			this.columnCalcForNonEmptyUnitPercent = base.Columns["CalcForNonEmptyUnitPercent"];
			this.columnCalcForSomeUnitPercent = base.Columns["CalcForSomeUnitPercent"];
			this.columnCalcForEmptyUnitWeight = base.Columns["CalcForEmptyUnitWeight"];
			this.columnInsertDate = base.Columns["InsertDate"];
			this.columnInsertPersonId = base.Columns["InsertPersonId"];
			this.columnUpdateDate = base.Columns["UpdateDate"];
			this.columnUpdatePersonId = base.Columns["UpdatePersonId"];
			this.columnDivideSubscriptionSeparately = base.Columns["DivideSubscriptionSeparately"];
			this.fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeDivisionMethod1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			ExpenseTypeDivisionMethod1TypedView cloneToReturn = (ExpenseTypeDivisionMethod1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new ExpenseTypeDivisionMethod1TypedView();
		}

		#region Custom Properties
		/// <summary>Gets the Hashtable with custom properties for this TypedView type.</summary>
		/// <value>Hashtable with custom properties for this TypedView type.</value>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary>Gets the Hashtable with custom properties for all fields in this TypedView type.</summary>
		/// <value>Hashtable with custom properties for all fields in this TypedView type.</value>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the custom properties for this TypedView type.</summary>
		/// <value>The custom properties for this TypedView type.</value>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return ExpenseTypeDivisionMethod1TypedView.CustomProperties;}
		}

		/// <summary>Gets the custom properties for the fields for this TypedView type.</summary>
		/// <value>The custom properties for the fields this TypedView type.</value>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return ExpenseTypeDivisionMethod1TypedView.FieldsCustomProperties;}
		}

		#endregion
		
		#region Column Property Accessors

		internal DataColumn CostKindIdColumn { get { return this.columnCostKindId; } }

		internal DataColumn GroupIdColumn { get { return this.columnGroupId; } }

		internal DataColumn ByUnitCountForAllUnitColumn { get { return this.columnByUnitCountForAllUnit; } }

		internal DataColumn ByMetrazhForAllUnitColumn { get { return this.columnByMetrazhForAllUnit; } }

		internal DataColumn ByPersonForAllUnitColumn { get { return this.columnByPersonForAllUnit; } }

		internal DataColumn ByStageForAllUnitColumn { get { return this.columnByStageForAllUnit; } }

		internal DataColumn ByPersonStageForAllUnitColumn { get { return this.columnByPersonStageForAllUnit; } }

		internal DataColumn ByUnitCountForNonemptyUnitColumn { get { return this.columnByUnitCountForNonemptyUnit; } }

		internal DataColumn ByMetrazhForNonemptyUnitColumn { get { return this.columnByMetrazhForNonemptyUnit; } }

		internal DataColumn ByPersonForNonemptyUnitColumn { get { return this.columnByPersonForNonemptyUnit; } }

		internal DataColumn ByStageForNonemptyUnitColumn { get { return this.columnByStageForNonemptyUnit; } }

		internal DataColumn ByPersonStageForNonemptyUnitColumn { get { return this.columnByPersonStageForNonemptyUnit; } }

		internal DataColumn ByUnitCountForSpecifiedUnitsColumn { get { return this.columnByUnitCountForSpecifiedUnits; } }

		internal DataColumn ByMetrazhForSpecifiedUnitsColumn { get { return this.columnByMetrazhForSpecifiedUnits; } }

		internal DataColumn ByPersonForSpecifiedUnitsColumn { get { return this.columnByPersonForSpecifiedUnits; } }

		internal DataColumn ByStageForSpecifiedUnitsColumn { get { return this.columnByStageForSpecifiedUnits; } }

		internal DataColumn ByPersonStageForSpecifiedUnitsColumn { get { return this.columnByPersonStageForSpecifiedUnits; } }

		internal DataColumn CalcForEmptyUnitColumn { get { return this.columnCalcForEmptyUnit; } }

		internal DataColumn CalcForNonEmptyUnitColumn { get { return this.columnCalcForNonEmptyUnit; } }

		internal DataColumn CalcForSomeUnitColumn { get { return this.columnCalcForSomeUnit; } }

		internal DataColumn CalcForEmptyUnitPercentColumn { get { return this.columnCalcForEmptyUnitPercent; } }

		internal DataColumn CalcForNonEmptyUnitPercentColumn { get { return this.columnCalcForNonEmptyUnitPercent; } }

		internal DataColumn CalcForSomeUnitPercentColumn { get { return this.columnCalcForSomeUnitPercent; } }

		internal DataColumn CalcForEmptyUnitWeightColumn { get { return this.columnCalcForEmptyUnitWeight; } }

		internal DataColumn InsertDateColumn { get { return this.columnInsertDate; } }

		internal DataColumn InsertPersonIdColumn { get { return this.columnInsertPersonId; } }

		internal DataColumn UpdateDateColumn { get { return this.columnUpdateDate; } }

		internal DataColumn UpdatePersonIdColumn { get { return this.columnUpdatePersonId; } }

		internal DataColumn DivideSubscriptionSeparatelyColumn { get { return this.columnDivideSubscriptionSeparately; } }
		#endregion
		
		int ITypedView2.Count { get { return base.Count; } }
	}
}
