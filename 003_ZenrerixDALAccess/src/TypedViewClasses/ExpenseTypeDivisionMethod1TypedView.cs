using System;
using System.ComponentModel;
using System.Collections;
using System.Data;
using System.Data.Common;
using System.Runtime.Serialization;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses; // used in InitClass
using Zenrerix.DALAccess.HelperClasses; // used in InitClass

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'ExpenseTypeDivisionMethod1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class ExpenseTypeDivisionMethod1TypedView : TypedViewBase<ExpenseTypeDivisionMethod1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnCostKindId;
		private DataColumn _columnGroupId;
		private DataColumn _columnByUnitCountForAllUnit;
		private DataColumn _columnByMetrazhForAllUnit;
		private DataColumn _columnByPersonForAllUnit;
		private DataColumn _columnByStageForAllUnit;
		private DataColumn _columnByPersonStageForAllUnit;
		private DataColumn _columnByUnitCountForNonemptyUnit;
		private DataColumn _columnByMetrazhForNonemptyUnit;
		private DataColumn _columnByPersonForNonemptyUnit;
		private DataColumn _columnByStageForNonemptyUnit;
		private DataColumn _columnByPersonStageForNonemptyUnit;
		private DataColumn _columnByUnitCountForSpecifiedUnits;
		private DataColumn _columnByMetrazhForSpecifiedUnits;
		private DataColumn _columnByPersonForSpecifiedUnits;
		private DataColumn _columnByStageForSpecifiedUnits;
		private DataColumn _columnByPersonStageForSpecifiedUnits;
		private DataColumn _columnCalcForEmptyUnit;
		private DataColumn _columnCalcForNonEmptyUnit;
		private DataColumn _columnCalcForSomeUnit;
		private DataColumn _columnCalcForEmptyUnitPercent;
		private DataColumn _columnCalcForNonEmptyUnitPercent;
		private DataColumn _columnCalcForSomeUnitPercent;
		private DataColumn _columnCalcForEmptyUnitWeight;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private DataColumn _columnDivideSubscriptionSeparately;
		private IEntityFields2 _fields;
		private static Hashtable  _customProperties;
		private static Hashtable  _fieldsCustomProperties;

		/// <summary>
		/// This must equal the number of column fields declared above. There are 29, from
		/// CostKindId through DivideSubscriptionSeparately, and InitClass creates the same 29
		/// columns.
		/// </summary>
		private const int AmountOfFields = 29;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is constructed.</summary>
		static ExpenseTypeDivisionMethod1TypedView()
		{
			// The static constructor runs once per AppDomain before the first instance or static
			// member access. Because of that, CustomProperties and FieldsCustomProperties are
			// never null when read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public ExpenseTypeDivisionMethod1TypedView():base("ExpenseTypeDivisionMethod1")
		{
			InitClass();
		}

		/// <summary>Constructor which is used for dataset deserialization if the dataset is priorly serialized using the .NET binary serialization. Is required when the the binary serialization mode of the dataset is used.</summary>
		protected ExpenseTypeDivisionMethod1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The binary-deserialization constructor rebinds the column fields and _fields only
			// when serialization optimization is None. Under any other mode this constructor
			// leaves them unset, so the typed column accessors return null until something else
			// assigns them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the filled in IEntityFields2 object which contains the meta-data for this Typed View.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// This returns the instance's own fields object, not a copy. Changes a caller makes to
			// it affect this view.
			return _fields;
		}
		

		#region Class Property Declarations

		/// <summary>Returns a new, unfilled row of this type</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new ExpenseTypeDivisionMethod1Row(rowBuilder); }

		/// <summary>Initializes all hashtables for customized actions, for all fields with a customized action.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are static and shared by every instance of this view, so a change made
			// through one instance is seen by all.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			// Each field gets its own empty hashtable, keyed by the field name. Hashtable.Add
			// throws ArgumentException on a duplicate key, so a repeated field name here would
			// fail the static constructor, and the type would then be unusable.
			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByUnitCountForAllUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByMetrazhForAllUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonForAllUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByStageForAllUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonStageForAllUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByUnitCountForNonemptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByMetrazhForNonemptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonForNonemptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByStageForNonemptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonStageForNonemptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByUnitCountForSpecifiedUnits", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByMetrazhForSpecifiedUnits", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonForSpecifiedUnits", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByStageForSpecifiedUnits", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("ByPersonStageForSpecifiedUnits", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForEmptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForNonEmptyUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForSomeUnit", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForEmptyUnitPercent", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForNonEmptyUnitPercent", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForSomeUnitPercent", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("CalcForEmptyUnitWeight", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);

			fieldHashtable = new Hashtable(); 
			// The keys added here are the same 29 names used for the columns in InitClass and
			// InitMembers. A field added to the view needs an entry in all three places.
			_fieldsCustomProperties.Add("DivideSubscriptionSeparately", fieldHashtable);
		}

		/// <summary>Initialize method</summary>
		protected override void InitClass()
		{
			// This sets the same name that the constructor already passes to the base class, so
			// the two stay in agreement.
			TableName = "ExpenseTypeDivisionMethod1";		
			// Column order here defines the order of base.Columns, which is the order rows are
			// laid out in. Reordering changes positional access.
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", @"CostKindId", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), base.Columns);
			// The By... sharing columns are Byte, so each value is limited to 0–255. A larger
			// value from the source cannot be held in these columns.
			_columnByUnitCountForAllUnit = GeneralUtils.CreateTypedDataTableColumn("ByUnitCountForAllUnit", @"ByUnitCountForAllUnit", typeof(System.Byte), base.Columns);
			_columnByMetrazhForAllUnit = GeneralUtils.CreateTypedDataTableColumn("ByMetrazhForAllUnit", @"ByMetrazhForAllUnit", typeof(System.Byte), base.Columns);
			_columnByPersonForAllUnit = GeneralUtils.CreateTypedDataTableColumn("ByPersonForAllUnit", @"ByPersonForAllUnit", typeof(System.Byte), base.Columns);
			_columnByStageForAllUnit = GeneralUtils.CreateTypedDataTableColumn("ByStageForAllUnit", @"ByStageForAllUnit", typeof(System.Byte), base.Columns);
			_columnByPersonStageForAllUnit = GeneralUtils.CreateTypedDataTableColumn("ByPersonStageForAllUnit", @"ByPersonStageForAllUnit", typeof(System.Byte), base.Columns);
			_columnByUnitCountForNonemptyUnit = GeneralUtils.CreateTypedDataTableColumn("ByUnitCountForNonemptyUnit", @"ByUnitCountForNonemptyUnit", typeof(System.Byte), base.Columns);
			_columnByMetrazhForNonemptyUnit = GeneralUtils.CreateTypedDataTableColumn("ByMetrazhForNonemptyUnit", @"ByMetrazhForNonemptyUnit", typeof(System.Byte), base.Columns);
			_columnByPersonForNonemptyUnit = GeneralUtils.CreateTypedDataTableColumn("ByPersonForNonemptyUnit", @"ByPersonForNonemptyUnit", typeof(System.Byte), base.Columns);
			_columnByStageForNonemptyUnit = GeneralUtils.CreateTypedDataTableColumn("ByStageForNonemptyUnit", @"ByStageForNonemptyUnit", typeof(System.Byte), base.Columns);
			_columnByPersonStageForNonemptyUnit = GeneralUtils.CreateTypedDataTableColumn("ByPersonStageForNonemptyUnit", @"ByPersonStageForNonemptyUnit", typeof(System.Byte), base.Columns);
			_columnByUnitCountForSpecifiedUnits = GeneralUtils.CreateTypedDataTableColumn("ByUnitCountForSpecifiedUnits", @"ByUnitCountForSpecifiedUnits", typeof(System.Byte), base.Columns);
			_columnByMetrazhForSpecifiedUnits = GeneralUtils.CreateTypedDataTableColumn("ByMetrazhForSpecifiedUnits", @"ByMetrazhForSpecifiedUnits", typeof(System.Byte), base.Columns);
			_columnByPersonForSpecifiedUnits = GeneralUtils.CreateTypedDataTableColumn("ByPersonForSpecifiedUnits", @"ByPersonForSpecifiedUnits", typeof(System.Byte), base.Columns);
			_columnByStageForSpecifiedUnits = GeneralUtils.CreateTypedDataTableColumn("ByStageForSpecifiedUnits", @"ByStageForSpecifiedUnits", typeof(System.Byte), base.Columns);
			_columnByPersonStageForSpecifiedUnits = GeneralUtils.CreateTypedDataTableColumn("ByPersonStageForSpecifiedUnits", @"ByPersonStageForSpecifiedUnits", typeof(System.Byte), base.Columns);
			// The three CalcFor... flags are Boolean. Their matching Percent and Weight columns
			// below are Int32.
			_columnCalcForEmptyUnit = GeneralUtils.CreateTypedDataTableColumn("CalcForEmptyUnit", @"CalcForEmptyUnit", typeof(System.Boolean), base.Columns);
			_columnCalcForNonEmptyUnit = GeneralUtils.CreateTypedDataTableColumn("CalcForNonEmptyUnit", @"CalcForNonEmptyUnit", typeof(System.Boolean), base.Columns);
			_columnCalcForSomeUnit = GeneralUtils.CreateTypedDataTableColumn("CalcForSomeUnit", @"CalcForSomeUnit", typeof(System.Boolean), base.Columns);
			_columnCalcForEmptyUnitPercent = GeneralUtils.CreateTypedDataTableColumn("CalcForEmptyUnitPercent", @"CalcForEmptyUnitPercent", typeof(System.Int32), base.Columns);
			_columnCalcForNonEmptyUnitPercent = GeneralUtils.CreateTypedDataTableColumn("CalcForNonEmptyUnitPercent", @"CalcForNonEmptyUnitPercent", typeof(System.Int32), base.Columns);
			_columnCalcForSomeUnitPercent = GeneralUtils.CreateTypedDataTableColumn("CalcForSomeUnitPercent", @"CalcForSomeUnitPercent", typeof(System.Int32), base.Columns);
			_columnCalcForEmptyUnitWeight = GeneralUtils.CreateTypedDataTableColumn("CalcForEmptyUnitWeight", @"CalcForEmptyUnitWeight", typeof(System.Int32), base.Columns);
			// InsertDate and UpdateDate are typed as String, not DateTime. Callers have to parse
			// them and cannot compare them as dates directly.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			_columnDivideSubscriptionSeparately = GeneralUtils.CreateTypedDataTableColumn("DivideSubscriptionSeparately", @"DivideSubscriptionSeparately", typeof(System.Boolean), base.Columns);
			// The field metadata comes from the factory keyed by the TypedViewType value. It is
			// not derived from the columns created above, so the two must be kept in step by hand.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeDivisionMethod1TypedView);
			// OnInitialized is called last, so any hook it runs sees every column and _fields
			// already in place.
			OnInitialized();
		}
		
		/// <summary>Initializes the members, after cloning</summary>
		private void InitMembers()
		{
			// Columns are looked up by name, so each name must match the one passed to
			// CreateTypedDataTableColumn in InitClass exactly. DataColumnCollection's string
			// indexer returns null for an unknown name, so a misspelling here gives a null field
			// rather than an exception.
			_columnCostKindId = base.Columns["CostKindId"];
			_columnGroupId = base.Columns["GroupId"];
			_columnByUnitCountForAllUnit = base.Columns["ByUnitCountForAllUnit"];
			_columnByMetrazhForAllUnit = base.Columns["ByMetrazhForAllUnit"];
			_columnByPersonForAllUnit = base.Columns["ByPersonForAllUnit"];
			_columnByStageForAllUnit = base.Columns["ByStageForAllUnit"];
			_columnByPersonStageForAllUnit = base.Columns["ByPersonStageForAllUnit"];
			_columnByUnitCountForNonemptyUnit = base.Columns["ByUnitCountForNonemptyUnit"];
			_columnByMetrazhForNonemptyUnit = base.Columns["ByMetrazhForNonemptyUnit"];
			_columnByPersonForNonemptyUnit = base.Columns["ByPersonForNonemptyUnit"];
			_columnByStageForNonemptyUnit = base.Columns["ByStageForNonemptyUnit"];
			_columnByPersonStageForNonemptyUnit = base.Columns["ByPersonStageForNonemptyUnit"];
			_columnByUnitCountForSpecifiedUnits = base.Columns["ByUnitCountForSpecifiedUnits"];
			_columnByMetrazhForSpecifiedUnits = base.Columns["ByMetrazhForSpecifiedUnits"];
			_columnByPersonForSpecifiedUnits = base.Columns["ByPersonForSpecifiedUnits"];
			_columnByStageForSpecifiedUnits = base.Columns["ByStageForSpecifiedUnits"];
			_columnByPersonStageForSpecifiedUnits = base.Columns["ByPersonStageForSpecifiedUnits"];
			_columnCalcForEmptyUnit = base.Columns["CalcForEmptyUnit"];
			_columnCalcForNonEmptyUnit = base.Columns["CalcForNonEmptyUnit"];
			_columnCalcForSomeUnit = base.Columns["CalcForSomeUnit"];
			_columnCalcForEmptyUnitPercent = base.Columns["CalcForEmptyUnitPercent"];
			_columnCalcForNonEmptyUnitPercent = base.Columns["CalcForNonEmptyUnitPercent"];
			_columnCalcForSomeUnitPercent = base.Columns["CalcForSomeUnitPercent"];
			_columnCalcForEmptyUnitWeight = base.Columns["CalcForEmptyUnitWeight"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_columnDivideSubscriptionSeparately = base.Columns["DivideSubscriptionSeparately"];
			// The fields object is rebuilt from the factory rather than copied from the source
			// table, so each clone or deserialized instance gets its own IEntityFields2.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpenseTypeDivisionMethod1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			ExpenseTypeDivisionMethod1TypedView cloneToReturn = (ExpenseTypeDivisionMethod1TypedView)base.Clone();
			// This rebinds the clone's private column fields by name to the columns in its own
			// Columns collection. Without it, the clone's typed accessors would not be tied to the
			// clone's own columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns></returns>
		protected override DataTable CreateInstance() { return new ExpenseTypeDivisionMethod1TypedView(); }
		
		#endregion

		#region Custom Methods
		/// <summary>Gets the collection of all custom properties.</summary>
		public static Hashtable CustomProperties { get { return _customProperties; } }

		/// <summary>Gets the collection of all fields' custom properties.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties; } }

		/// <summary>Gets the collection of all custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties; } }

		/// <summary>Gets the collection of all fields' custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties; } }

		/// <summary>returns the datacolumn which stores the field CostKindId</summary>
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId; } }
		/// <summary>returns the datacolumn which stores the field GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>returns the datacolumn which stores the field ByUnitCountForAllUnit</summary>
		internal DataColumn ByUnitCountForAllUnitColumn { get { return _columnByUnitCountForAllUnit; } }
		/// <summary>returns the datacolumn which stores the field ByMetrazhForAllUnit</summary>
		internal DataColumn ByMetrazhForAllUnitColumn { get { return _columnByMetrazhForAllUnit; } }
		/// <summary>returns the datacolumn which stores the field ByPersonForAllUnit</summary>
		internal DataColumn ByPersonForAllUnitColumn { get { return _columnByPersonForAllUnit; } }
		/// <summary>returns the datacolumn which stores the field ByStageForAllUnit</summary>
		internal DataColumn ByStageForAllUnitColumn { get { return _columnByStageForAllUnit; } }
		/// <summary>returns the datacolumn which stores the field ByPersonStageForAllUnit</summary>
		internal DataColumn ByPersonStageForAllUnitColumn { get { return _columnByPersonStageForAllUnit; } }
		/// <summary>returns the datacolumn which stores the field ByUnitCountForNonemptyUnit</summary>
		internal DataColumn ByUnitCountForNonemptyUnitColumn { get { return _columnByUnitCountForNonemptyUnit; } }
		/// <summary>returns the datacolumn which stores the field ByMetrazhForNonemptyUnit</summary>
		internal DataColumn ByMetrazhForNonemptyUnitColumn { get { return _columnByMetrazhForNonemptyUnit; } }
		/// <summary>returns the datacolumn which stores the field ByPersonForNonemptyUnit</summary>
		internal DataColumn ByPersonForNonemptyUnitColumn { get { return _columnByPersonForNonemptyUnit; } }
		/// <summary>returns the datacolumn which stores the field ByStageForNonemptyUnit</summary>
		internal DataColumn ByStageForNonemptyUnitColumn { get { return _columnByStageForNonemptyUnit; } }
		/// <summary>returns the datacolumn which stores the field ByPersonStageForNonemptyUnit</summary>
		internal DataColumn ByPersonStageForNonemptyUnitColumn { get { return _columnByPersonStageForNonemptyUnit; } }
		/// <summary>returns the datacolumn which stores the field ByUnitCountForSpecifiedUnits</summary>
		internal DataColumn ByUnitCountForSpecifiedUnitsColumn { get { return _columnByUnitCountForSpecifiedUnits; } }
		/// <summary>returns the datacolumn which stores the field ByMetrazhForSpecifiedUnits</summary>
		internal DataColumn ByMetrazhForSpecifiedUnitsColumn { get { return _columnByMetrazhForSpecifiedUnits; } }
		/// <summary>returns the datacolumn which stores the field ByPersonForSpecifiedUnits</summary>
		internal DataColumn ByPersonForSpecifiedUnitsColumn { get { return _columnByPersonForSpecifiedUnits; } }
		/// <summary>returns the datacolumn which stores the field ByStageForSpecifiedUnits</summary>
		internal DataColumn ByStageForSpecifiedUnitsColumn { get { return _columnByStageForSpecifiedUnits; } }
		/// <summary>returns the datacolumn which stores the field ByPersonStageForSpecifiedUnits</summary>
		internal DataColumn ByPersonStageForSpecifiedUnitsColumn { get { return _columnByPersonStageForSpecifiedUnits; } }
		/// <summary>returns the datacolumn which stores the field CalcForEmptyUnit</summary>
		internal DataColumn CalcForEmptyUnitColumn { get { return _columnCalcForEmptyUnit; } }
		/// <summary>returns the datacolumn which stores the field CalcForNonEmptyUnit</summary>
		internal DataColumn CalcForNonEmptyUnitColumn { get { return _columnCalcForNonEmptyUnit; } }
		/// <summary>returns the datacolumn which stores the field CalcForSomeUnit</summary>
		internal DataColumn CalcForSomeUnitColumn { get { return _columnCalcForSomeUnit; } }
		/// <summary>returns the datacolumn which stores the field CalcForEmptyUnitPercent</summary>
		internal DataColumn CalcForEmptyUnitPercentColumn { get { return _columnCalcForEmptyUnitPercent; } }
		/// <summary>returns the datacolumn which stores the field CalcForNonEmptyUnitPercent</summary>
		internal DataColumn CalcForNonEmptyUnitPercentColumn { get { return _columnCalcForNonEmptyUnitPercent; } }
		/// <summary>returns the datacolumn which stores the field CalcForSomeUnitPercent</summary>
		internal DataColumn CalcForSomeUnitPercentColumn { get { return _columnCalcForSomeUnitPercent; } }
		/// <summary>returns the datacolumn which stores the field CalcForEmptyUnitWeight</summary>
		internal DataColumn CalcForEmptyUnitWeightColumn { get { return _columnCalcForEmptyUnitWeight; } }
		/// <summary>returns the datacolumn which stores the field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>returns the datacolumn which stores the field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>returns the datacolumn which stores the field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>returns the datacolumn which stores the field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>returns the datacolumn which stores the field DivideSubscriptionSeparately</summary>
		internal DataColumn DivideSubscriptionSeparatelyColumn { get { return _columnDivideSubscriptionSeparately; } }
		
		/// <summary>Returns the amount of rows in this typed list</summary> 
		/// <remarks>Is actually not available, is here for databinding-complex databind situations (design-time situations). will always return 0 as no rows are held by a typed view.</remarks>
		int ITypedView2.Count { get { return base.Count; } }

		#endregion
	}
}
