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
	public class ExpenseTypeUnit1TypedView : TypedViewBase<TypedViewClasses.ExpenseTypeUnit1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn columnUnitId_;
		private DataColumn columnCostKindId;
		private DataColumn columnGroupId;
		private DataColumn columnUnitIdnew;
		private DataColumn columnId;
		private global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		private const int AmountOfFields = 5;

		#region Class Constructor

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static ExpenseTypeUnit1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Creates a new typed view object and fills it with the requested data.</summary>
		public ExpenseTypeUnit1TypedView() 
			: base("ExpenseTypeUnit1")
		{
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnit1TypedView"/> class.</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		protected ExpenseTypeUnit1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			if(SerializationHelper.Optimization == SerializationOptimization.None)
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
			return new ExpenseTypeUnit1Row(rowBuilder);
		}

		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable customPropertyHashtable = null;

			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitId_", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", customPropertyHashtable);
			customPropertyHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", customPropertyHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			TableName = "ExpenseTypeUnit1";
			this.columnUnitId_ = GeneralUtils.CreateTypedDataTableColumn("UnitId_", "UnitId_", typeof(System.String), base.Columns);
			this.columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(System.Int32), base.Columns);
			this.columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", "GroupId", typeof(System.Int32), base.Columns);
			this.columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", "UnitIdnew", typeof(System.Int32), base.Columns);
			this.columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			this.fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeUnit1TypedView);
			OnInitialized();
		}


		/// <summary>Initializes the member variables of this typed view.</summary>
		private void InitMembers()
		{
			this.columnUnitId_ = base.Columns["UnitId_"];
			this.columnCostKindId = base.Columns["CostKindId"];
			this.columnGroupId = base.Columns["GroupId"];
			this.columnUnitIdnew = base.Columns["UnitIdnew"];
			this.columnId = base.Columns["Id"];
			this.fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeUnit1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			ExpenseTypeUnit1TypedView cloneToReturn = (ExpenseTypeUnit1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new ExpenseTypeUnit1TypedView();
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
			get { return ExpenseTypeUnit1TypedView.CustomProperties;}
		}

		/// <summary>Gets the custom properties for the fields for this TypedView type.</summary>
		/// <value>The custom properties for the fields this TypedView type.</value>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return ExpenseTypeUnit1TypedView.FieldsCustomProperties;}
		}

		#endregion
		
		#region Column Property Accessors

		internal DataColumn UnitId_Column { get { return this.columnUnitId_; } }

		internal DataColumn CostKindIdColumn { get { return this.columnCostKindId; } }

		internal DataColumn GroupIdColumn { get { return this.columnGroupId; } }

		internal DataColumn UnitIdnewColumn { get { return this.columnUnitIdnew; } }

		internal DataColumn IdColumn { get { return this.columnId; } }
		#endregion

        int ITypedView2.Count { get { return base.Count; } }
    }
}
