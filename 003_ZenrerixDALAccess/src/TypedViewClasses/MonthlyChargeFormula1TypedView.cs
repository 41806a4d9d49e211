using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Collections;
using System.Data;
using System.Xml.Schema;
using System.Xml.Serialization;
using System.Runtime.Serialization;
using System.Data.SqlTypes;
using System.Data.Common;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed View class for the view 'MonthlyChargeFormula1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class MonthlyChargeFormula1TypedView : TypedViewBase<MonthlyChargeFormula1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnGroupId;
		private DataColumn _columnConstantChargeOn;
		private DataColumn _columnConstantChargeAmount;
		private DataColumn _columnMeterBasedOn;
		private DataColumn _columnMeterBasedAmount;
		private DataColumn _columnMeterBasedCalculateForMinOn;
		private DataColumn _columnMeterBasedCalculateForMinAmount;
		private DataColumn _columnFloorBasedOn;
		private DataColumn _columnFloorBasedAmount;
		private DataColumn _columnFloorBasedAmountPerFloor;
		private DataColumn _columnFloorBasedAmountMultiplyFloorCoefficient;
		private DataColumn _columnFloorBasedAmountMultiplyNumberOfPeople;
		private DataColumn _columnFloorBasedAmountMultiplyMeter;
		private DataColumn _columnNumberOfPeopleBasedOn;
		private DataColumn _columnNumberOfPeopleBasedAmount;
		private DataColumn _columnNumberOfPeopleBasedCalculateForMinOn;
		private DataColumn _columnNumberOfPeopleBasedCalculateForMinNumber;
		private DataColumn _columnUnitPortionOfCostsOn;
		private DataColumn _columnUnitPortionOfCostsBasedOnCurrentMonth;
		private DataColumn _columnUnitPortionOfCostsBasedOnPastMonth;
		private DataColumn _columnEmptyUnitsChargeOn;
		private DataColumn _columnEmptyUnitsChargeConstantAmount;
		private DataColumn _columnEmptyUnitsChargePerMeterAmount;
		private DataColumn _columnUseSpecifiedChargeAmountForUnits;
		private DataColumn _columnAddingUnitCodeToMonthlyChargeAmount;
		private DataColumn _columnRounding;
		private DataColumn _columnRoundingAmount;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;

		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// This must equal the number of columns InitClass creates and the number of keys
		/// SetupCustomPropertyHashtables adds, currently 32. Add or remove a field in all three
		/// places together.
		/// </summary>
		private const int AmountOfFields = 32;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static MonthlyChargeFormula1TypedView()
		{
			// Runs once per AppDomain before first use, so both hashtables exist before any
			// instance or static property reads them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public MonthlyChargeFormula1TypedView():base("MonthlyChargeFormula1")
		{
			InitClass();
		}

		/// <summary>CTor</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected MonthlyChargeFormula1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only when serialization optimization is None does this constructor bind the column
			// fields. Under any other setting they stay unset here and must be bound before a row
			// or column accessor is used.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the fields info of this typed view.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// This returns the shared fields object built in InitClass or InitMembers, not a copy;
			// it is null until one of them has run.
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">A Datarowbuilder instance to build the row</param>
		/// <returns>the new typed datarow created</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// A DataAdapter calls this while filling, so every row in this table is a
			// MonthlyChargeFormula1Row.
			return new MonthlyChargeFormula1Row(rowBuilder);
		}

		/// <summary>Initialize the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Both tables are static, so every instance shares them, and a change made through one
			// instance is seen by all.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty table. Hashtable.Add throws ArgumentException on a
			// duplicate key, so a repeated field name would make the static constructor fail and
			// the type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ConstantChargeOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ConstantChargeAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MeterBasedOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MeterBasedAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MeterBasedCalculateForMinOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MeterBasedCalculateForMinAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedAmountPerFloor", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyFloorCoefficient", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyNumberOfPeople", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyMeter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfPeopleBasedOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfPeopleBasedAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfPeopleBasedCalculateForMinOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfPeopleBasedCalculateForMinNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitPortionOfCostsOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitPortionOfCostsBasedOnCurrentMonth", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitPortionOfCostsBasedOnPastMonth", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EmptyUnitsChargeOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EmptyUnitsChargeConstantAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EmptyUnitsChargePerMeterAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UseSpecifiedChargeAmountForUnits", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AddingUnitCodeToMonthlyChargeAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Rounding", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RoundingAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class for entity mode.</summary>
		protected override void InitClass()
		{
			// The column names here are the keys that InitMembers and
			// SetupCustomPropertyHashtables use. Change all three together when renaming a field.
			TableName = "MonthlyChargeFormula1";			
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), base.Columns);
			// Each On flag is a Boolean column stored beside its amount; the table itself enforces
			// no link between a flag and its amount.
			_columnConstantChargeOn = GeneralUtils.CreateTypedDataTableColumn("ConstantChargeOn", @"ConstantChargeOn", typeof(System.Boolean), base.Columns);
			// The amount columns are Double, so values such as 0.1 are not stored exactly; any
			// comparison or rounding against RoundingAmount works on binary approximations.
			_columnConstantChargeAmount = GeneralUtils.CreateTypedDataTableColumn("ConstantChargeAmount", @"ConstantChargeAmount", typeof(System.Double), base.Columns);
			_columnMeterBasedOn = GeneralUtils.CreateTypedDataTableColumn("MeterBasedOn", @"MeterBasedOn", typeof(System.Boolean), base.Columns);
			_columnMeterBasedAmount = GeneralUtils.CreateTypedDataTableColumn("MeterBasedAmount", @"MeterBasedAmount", typeof(System.Double), base.Columns);
			_columnMeterBasedCalculateForMinOn = GeneralUtils.CreateTypedDataTableColumn("MeterBasedCalculateForMinOn", @"MeterBasedCalculateForMinOn", typeof(System.Boolean), base.Columns);
			_columnMeterBasedCalculateForMinAmount = GeneralUtils.CreateTypedDataTableColumn("MeterBasedCalculateForMinAmount", @"MeterBasedCalculateForMinAmount", typeof(System.Double), base.Columns);
			_columnFloorBasedOn = GeneralUtils.CreateTypedDataTableColumn("FloorBasedOn", @"FloorBasedOn", typeof(System.Boolean), base.Columns);
			_columnFloorBasedAmount = GeneralUtils.CreateTypedDataTableColumn("FloorBasedAmount", @"FloorBasedAmount", typeof(System.Double), base.Columns);
			_columnFloorBasedAmountPerFloor = GeneralUtils.CreateTypedDataTableColumn("FloorBasedAmountPerFloor", @"FloorBasedAmountPerFloor", typeof(System.Boolean), base.Columns);
			_columnFloorBasedAmountMultiplyFloorCoefficient = GeneralUtils.CreateTypedDataTableColumn("FloorBasedAmountMultiplyFloorCoefficient", @"FloorBasedAmountMultiplyFloorCoefficient", typeof(System.Boolean), base.Columns);
			_columnFloorBasedAmountMultiplyNumberOfPeople = GeneralUtils.CreateTypedDataTableColumn("FloorBasedAmountMultiplyNumberOfPeople", @"FloorBasedAmountMultiplyNumberOfPeople", typeof(System.Boolean), base.Columns);
			_columnFloorBasedAmountMultiplyMeter = GeneralUtils.CreateTypedDataTableColumn("FloorBasedAmountMultiplyMeter", @"FloorBasedAmountMultiplyMeter", typeof(System.Boolean), base.Columns);
			_columnNumberOfPeopleBasedOn = GeneralUtils.CreateTypedDataTableColumn("NumberOfPeopleBasedOn", @"NumberOfPeopleBasedOn", typeof(System.Boolean), base.Columns);
			_columnNumberOfPeopleBasedAmount = GeneralUtils.CreateTypedDataTableColumn("NumberOfPeopleBasedAmount", @"NumberOfPeopleBasedAmount", typeof(System.Double), base.Columns);
			_columnNumberOfPeopleBasedCalculateForMinOn = GeneralUtils.CreateTypedDataTableColumn("NumberOfPeopleBasedCalculateForMinOn", @"NumberOfPeopleBasedCalculateForMinOn", typeof(System.Boolean), base.Columns);
			// The minimum number of people is an Int32, unlike the other amounts, which are
			// Double.
			_columnNumberOfPeopleBasedCalculateForMinNumber = GeneralUtils.CreateTypedDataTableColumn("NumberOfPeopleBasedCalculateForMinNumber", @"NumberOfPeopleBasedCalculateForMinNumber", typeof(System.Int32), base.Columns);
			_columnUnitPortionOfCostsOn = GeneralUtils.CreateTypedDataTableColumn("UnitPortionOfCostsOn", @"UnitPortionOfCostsOn", typeof(System.Boolean), base.Columns);
			_columnUnitPortionOfCostsBasedOnCurrentMonth = GeneralUtils.CreateTypedDataTableColumn("UnitPortionOfCostsBasedOnCurrentMonth", @"UnitPortionOfCostsBasedOnCurrentMonth", typeof(System.Boolean), base.Columns);
			_columnUnitPortionOfCostsBasedOnPastMonth = GeneralUtils.CreateTypedDataTableColumn("UnitPortionOfCostsBasedOnPastMonth", @"UnitPortionOfCostsBasedOnPastMonth", typeof(System.Boolean), base.Columns);
			_columnEmptyUnitsChargeOn = GeneralUtils.CreateTypedDataTableColumn("EmptyUnitsChargeOn", @"EmptyUnitsChargeOn", typeof(System.Boolean), base.Columns);
			_columnEmptyUnitsChargeConstantAmount = GeneralUtils.CreateTypedDataTableColumn("EmptyUnitsChargeConstantAmount", @"EmptyUnitsChargeConstantAmount", typeof(System.Double), base.Columns);
			_columnEmptyUnitsChargePerMeterAmount = GeneralUtils.CreateTypedDataTableColumn("EmptyUnitsChargePerMeterAmount", @"EmptyUnitsChargePerMeterAmount", typeof(System.Double), base.Columns);
			_columnUseSpecifiedChargeAmountForUnits = GeneralUtils.CreateTypedDataTableColumn("UseSpecifiedChargeAmountForUnits", @"UseSpecifiedChargeAmountForUnits", typeof(System.Boolean), base.Columns);
			_columnAddingUnitCodeToMonthlyChargeAmount = GeneralUtils.CreateTypedDataTableColumn("AddingUnitCodeToMonthlyChargeAmount", @"AddingUnitCodeToMonthlyChargeAmount", typeof(System.Boolean), base.Columns);
			_columnRounding = GeneralUtils.CreateTypedDataTableColumn("Rounding", @"Rounding", typeof(System.Boolean), base.Columns);
			_columnRoundingAmount = GeneralUtils.CreateTypedDataTableColumn("RoundingAmount", @"RoundingAmount", typeof(System.Double), base.Columns);
			// Insert and update dates are strings, so the table does not sort or compare them as
			// dates.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);

			// The fields info is created only after all columns exist, and OnInitialized runs
			// last, so any handler sees a fully built table.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MonthlyChargeFormula1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Columns are looked up by the names given in InitClass. A renamed or missing column
			// returns null here, and the matching accessor then fails when a row reads it.
			_columnId = base.Columns["Id"];
			_columnGroupId = base.Columns["GroupId"];
			_columnConstantChargeOn = base.Columns["ConstantChargeOn"];
			_columnConstantChargeAmount = base.Columns["ConstantChargeAmount"];
			_columnMeterBasedOn = base.Columns["MeterBasedOn"];
			_columnMeterBasedAmount = base.Columns["MeterBasedAmount"];
			_columnMeterBasedCalculateForMinOn = base.Columns["MeterBasedCalculateForMinOn"];
			_columnMeterBasedCalculateForMinAmount = base.Columns["MeterBasedCalculateForMinAmount"];
			_columnFloorBasedOn = base.Columns["FloorBasedOn"];
			_columnFloorBasedAmount = base.Columns["FloorBasedAmount"];
			_columnFloorBasedAmountPerFloor = base.Columns["FloorBasedAmountPerFloor"];
			_columnFloorBasedAmountMultiplyFloorCoefficient = base.Columns["FloorBasedAmountMultiplyFloorCoefficient"];
			_columnFloorBasedAmountMultiplyNumberOfPeople = base.Columns["FloorBasedAmountMultiplyNumberOfPeople"];
			_columnFloorBasedAmountMultiplyMeter = base.Columns["FloorBasedAmountMultiplyMeter"];
			_columnNumberOfPeopleBasedOn = base.Columns["NumberOfPeopleBasedOn"];
			_columnNumberOfPeopleBasedAmount = base.Columns["NumberOfPeopleBasedAmount"];
			_columnNumberOfPeopleBasedCalculateForMinOn = base.Columns["NumberOfPeopleBasedCalculateForMinOn"];
			_columnNumberOfPeopleBasedCalculateForMinNumber = base.Columns["NumberOfPeopleBasedCalculateForMinNumber"];
			_columnUnitPortionOfCostsOn = base.Columns["UnitPortionOfCostsOn"];
			_columnUnitPortionOfCostsBasedOnCurrentMonth = base.Columns["UnitPortionOfCostsBasedOnCurrentMonth"];
			_columnUnitPortionOfCostsBasedOnPastMonth = base.Columns["UnitPortionOfCostsBasedOnPastMonth"];
			_columnEmptyUnitsChargeOn = base.Columns["EmptyUnitsChargeOn"];
			_columnEmptyUnitsChargeConstantAmount = base.Columns["EmptyUnitsChargeConstantAmount"];
			_columnEmptyUnitsChargePerMeterAmount = base.Columns["EmptyUnitsChargePerMeterAmount"];
			_columnUseSpecifiedChargeAmountForUnits = base.Columns["UseSpecifiedChargeAmountForUnits"];
			_columnAddingUnitCodeToMonthlyChargeAmount = base.Columns["AddingUnitCodeToMonthlyChargeAmount"];
			_columnRounding = base.Columns["Rounding"];
			_columnRoundingAmount = base.Columns["RoundingAmount"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.MonthlyChargeFormula1TypedView);
		}

		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone copies the schema, but the column fields of the clone must be bound
			// to its own Columns. Without InitMembers they would be unset or point at this table's
			// columns.
			MonthlyChargeFormula1TypedView cloneToReturn = (MonthlyChargeFormula1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>A new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable calls this when it needs a new table with this schema; the new table runs
			// InitClass through the public constructor.
			return new MonthlyChargeFormula1TypedView();
		}

		/// <summary>Gets the custom properties hashtable for the typed view type.</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>Gets the custom properties hashtable of this Typed View instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// The instance property hands back the static table, so there is no per-instance copy.
			get { return MonthlyChargeFormula1TypedView.CustomProperties; }
		}

		/// <summary>Gets the custom properties hashtable for the fields of this typed view type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the custom properties hashtable per field of this Typed View instance</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			// This is the same shared per-field table as FieldsCustomProperties.
			get { return MonthlyChargeFormula1TypedView.FieldsCustomProperties; }
		}

		/// <summary>Returns the column object belonging to the typed view field Id </summary>
		internal DataColumn IdColumn
		{
			// These column accessors are internal so rows of this view can reach their columns
			// without a lookup by name.
			get { return _columnId; }
		}
		/// <summary>Returns the column object belonging to the typed view field GroupId </summary>
		internal DataColumn GroupIdColumn
		{
			get { return _columnGroupId; }
		}
		/// <summary>Returns the column object belonging to the typed view field ConstantChargeOn </summary>
		internal DataColumn ConstantChargeOnColumn
		{
			get { return _columnConstantChargeOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field ConstantChargeAmount </summary>
		internal DataColumn ConstantChargeAmountColumn
		{
			get { return _columnConstantChargeAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field MeterBasedOn </summary>
		internal DataColumn MeterBasedOnColumn
		{
			get { return _columnMeterBasedOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field MeterBasedAmount </summary>
		internal DataColumn MeterBasedAmountColumn
		{
			get { return _columnMeterBasedAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field MeterBasedCalculateForMinOn </summary>
		internal DataColumn MeterBasedCalculateForMinOnColumn
		{
			get { return _columnMeterBasedCalculateForMinOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field MeterBasedCalculateForMinAmount </summary>
		internal DataColumn MeterBasedCalculateForMinAmountColumn
		{
			get { return _columnMeterBasedCalculateForMinAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedOn </summary>
		internal DataColumn FloorBasedOnColumn
		{
			get { return _columnFloorBasedOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedAmount </summary>
		internal DataColumn FloorBasedAmountColumn
		{
			get { return _columnFloorBasedAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedAmountPerFloor </summary>
		internal DataColumn FloorBasedAmountPerFloorColumn
		{
			get { return _columnFloorBasedAmountPerFloor; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedAmountMultiplyFloorCoefficient </summary>
		internal DataColumn FloorBasedAmountMultiplyFloorCoefficientColumn
		{
			get { return _columnFloorBasedAmountMultiplyFloorCoefficient; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedAmountMultiplyNumberOfPeople </summary>
		internal DataColumn FloorBasedAmountMultiplyNumberOfPeopleColumn
		{
			get { return _columnFloorBasedAmountMultiplyNumberOfPeople; }
		}
		/// <summary>Returns the column object belonging to the typed view field FloorBasedAmountMultiplyMeter </summary>
		internal DataColumn FloorBasedAmountMultiplyMeterColumn
		{
			get { return _columnFloorBasedAmountMultiplyMeter; }
		}
		/// <summary>Returns the column object belonging to the typed view field NumberOfPeopleBasedOn </summary>
		internal DataColumn NumberOfPeopleBasedOnColumn
		{
			get { return _columnNumberOfPeopleBasedOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field NumberOfPeopleBasedAmount </summary>
		internal DataColumn NumberOfPeopleBasedAmountColumn
		{
			get { return _columnNumberOfPeopleBasedAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field NumberOfPeopleBasedCalculateForMinOn </summary>
		internal DataColumn NumberOfPeopleBasedCalculateForMinOnColumn
		{
			get { return _columnNumberOfPeopleBasedCalculateForMinOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field NumberOfPeopleBasedCalculateForMinNumber </summary>
		internal DataColumn NumberOfPeopleBasedCalculateForMinNumberColumn
		{
			get { return _columnNumberOfPeopleBasedCalculateForMinNumber; }
		}
		/// <summary>Returns the column object belonging to the typed view field UnitPortionOfCostsOn </summary>
		internal DataColumn UnitPortionOfCostsOnColumn
		{
			get { return _columnUnitPortionOfCostsOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field UnitPortionOfCostsBasedOnCurrentMonth </summary>
		internal DataColumn UnitPortionOfCostsBasedOnCurrentMonthColumn
		{
			get { return _columnUnitPortionOfCostsBasedOnCurrentMonth; }
		}
		/// <summary>Returns the column object belonging to the typed view field UnitPortionOfCostsBasedOnPastMonth </summary>
		internal DataColumn UnitPortionOfCostsBasedOnPastMonthColumn
		{
			get { return _columnUnitPortionOfCostsBasedOnPastMonth; }
		}
		/// <summary>Returns the column object belonging to the typed view field EmptyUnitsChargeOn </summary>
		internal DataColumn EmptyUnitsChargeOnColumn
		{
			get { return _columnEmptyUnitsChargeOn; }
		}
		/// <summary>Returns the column object belonging to the typed view field EmptyUnitsChargeConstantAmount </summary>
		internal DataColumn EmptyUnitsChargeConstantAmountColumn
		{
			get { return _columnEmptyUnitsChargeConstantAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field EmptyUnitsChargePerMeterAmount </summary>
		internal DataColumn EmptyUnitsChargePerMeterAmountColumn
		{
			get { return _columnEmptyUnitsChargePerMeterAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field UseSpecifiedChargeAmountForUnits </summary>
		internal DataColumn UseSpecifiedChargeAmountForUnitsColumn
		{
			get { return _columnUseSpecifiedChargeAmountForUnits; }
		}
		/// <summary>Returns the column object belonging to the typed view field AddingUnitCodeToMonthlyChargeAmount </summary>
		internal DataColumn AddingUnitCodeToMonthlyChargeAmountColumn
		{
			get { return _columnAddingUnitCodeToMonthlyChargeAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field Rounding </summary>
		internal DataColumn RoundingColumn
		{
			get { return _columnRounding; }
		}
		/// <summary>Returns the column object belonging to the typed view field RoundingAmount </summary>
		internal DataColumn RoundingAmountColumn
		{
			get { return _columnRoundingAmount; }
		}
		/// <summary>Returns the column object belonging to the typed view field InsertDate </summary>
		internal DataColumn InsertDateColumn
		{
			get { return _columnInsertDate; }
		}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId </summary>
		internal DataColumn InsertPersonIdColumn
		{
			get { return _columnInsertPersonId; }
		}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate </summary>
		internal DataColumn UpdateDateColumn
		{
			get { return _columnUpdateDate; }
		}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId </summary>
		internal DataColumn UpdatePersonIdColumn
		{
			get { return _columnUpdatePersonId; }
		}

		/// <summary>
		/// The explicit interface member forwards to the base Count, so callers that use
		/// ITypedView2 get the same row count.
		/// </summary>
		int ITypedView2.Count
		{
			get { return base.Count; }
		}
	}
}
