/*
 * Holds the rows of the database view EncouragementProfile1 as a DataTable with 35 columns, each
 * with a fixed name and CLR type, and builds every row as an EncouragementProfile1Row. The type
 * initializer builds two static property tables that every instance shares, with one empty entry
 * per column name. A table made through the public constructor creates its columns in InitClass
 * and caches a reference to each one. A table made by deserialization or by Clone instead finds
 * its columns by name in InitMembers. Both paths also fetch the view's field descriptions from the
 * factory, and GetFieldsInfo hands that object out.
 */
using System;
using System.ComponentModel;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'EncouragementProfile1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
	public class EncouragementProfile1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<EncouragementProfile1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Each view column has one cached reference here, read through the internal ...Column
		/// properties. InitClass sets each field when it creates the column, and InitMembers sets
		/// it again by name lookup. A column added to the view needs a line in both methods, or its
		/// field stays null on the path that lacks it.
		/// </summary>
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnTitle;
		private System.Data.DataColumn _columnPaidOnline;
		private System.Data.DataColumn _columnPaidOnlineAmountOn;
		private System.Data.DataColumn _columnPaidOnlineAmount;
		private System.Data.DataColumn _columnPaidOnlinePercentOn;
		private System.Data.DataColumn _columnPaidOnlinePercent;
		private System.Data.DataColumn _columnPaidToDate;
		private System.Data.DataColumn _columnPaidToDateDay;
		private System.Data.DataColumn _columnPaidToDateAmountOn;
		private System.Data.DataColumn _columnPaidToDateAmount;
		private System.Data.DataColumn _columnPaidToDatePercentOn;
		private System.Data.DataColumn _columnPaidToDatePercent;
		private System.Data.DataColumn _columnEnoughCreditOn;
		private System.Data.DataColumn _columnEnoughCreditAmountOn;
		private System.Data.DataColumn _columnEnoughCreditAmount;
		private System.Data.DataColumn _columnEnoughCreditPercentOn;
		private System.Data.DataColumn _columnEnoughCreditPercent;
		private System.Data.DataColumn _columnGoodDealler;
		private System.Data.DataColumn _columnGoodDeallerMonths;
		private System.Data.DataColumn _columnGoodDeallerToDay;
		private System.Data.DataColumn _columnGoodDeallerAmountOn;
		private System.Data.DataColumn _columnGoodDeallerAmount;
		private System.Data.DataColumn _columnGoodDeallerPercentOn;
		private System.Data.DataColumn _columnGoodDeallerPercent;
		private System.Data.DataColumn _columnDescription;
		private System.Data.DataColumn _columnMaxAmountOn;
		private System.Data.DataColumn _columnMaxAmount;
		private System.Data.DataColumn _columnMaxPercentOn;
		private System.Data.DataColumn _columnMaxPercent;
		private System.Data.DataColumn _columnOnlyForWithoutDebtPerson;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field descriptions of the view, obtained from EntityFieldsFactory for
		/// TypedViewType.EncouragementProfile1TypedView. InitMembers fetches this again, so cloned
		/// and deserialized tables hold whatever the factory returns at that moment rather than the
		/// source table's object.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// These tables are type-wide. _customProperties stays empty in this code, while
		/// _fieldsCustomProperties maps each of the 35 column names to its own empty Hashtable.
		/// Because both are static, any entry a caller adds through CustomProperties or
		/// FieldsCustomProperties is seen by every instance of the table.
		/// </summary>
		private static System.Collections.Hashtable	_customProperties;
		private static System.Collections.Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Equals the number of columns created in InitClass and the number of names registered in
		/// SetupCustomPropertyHashtables, which is 35 in each.
		/// </summary>
		private const int AmountOfFields = 35;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static EncouragementProfile1TypedView()
		{
			// Runs once, before the first instance is created or a static member is read, so
			// CustomProperties and FieldsCustomProperties are already filled when first reached.
			// If an Add in the setup threw, for example on a repeated name, the type initializer
			// would fail, and every later use of the type would throw TypeInitializationException.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public EncouragementProfile1TypedView():base("EncouragementProfile1")
		{
			// The base constructor receives the view name. InitClass then creates all 35 columns,
			// so a table from this constructor has its full schema before any rows are added or
			// loaded.
			InitClass();
		}

		/// <summary>Constructor to use for Serialization</summary>
		/// <param name="info">Serialization Info</param>
		/// <param name="context">Context</param>
		protected EncouragementProfile1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context):base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}

		/// <summary>Returns the fields of this typed view in an IEntityFields2 instance.</summary>
		/// <returns>IEntityFields2 instance with the fields of this typed view</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// Returns the cached object itself, not a copy, so a change a caller makes to it is
			// visible to every later caller of this table.
			return _fields;
		}

		/// <summary>Creates a new DataRow instance.</summary>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{ 
			// DataTable calls this whenever it builds a row, as in NewRow or while loading data.
			// Every row in this table is therefore an EncouragementProfile1Row and can be cast to
			// that type.
			return new EncouragementProfile1Row(rowBuilder);
		}

		/// <summary>Initializes the hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables() 
		{ 
			// Both tables are created fresh here, and since only the type initializer calls this
			// method, they are built once per application domain.
			_customProperties = new System.Collections.Hashtable(); 
			_fieldsCustomProperties = new System.Collections.Hashtable(); 
			// Each column name receives a separate new Hashtable, so custom properties attached to
			// one field do not appear on another. The keys are the same names InitClass gives the
			// columns.
			System.Collections.Hashtable fieldHashtable;
			fieldHashtable = new System.Collections.Hashtable();
			// Hashtable.Add throws ArgumentException when the key is already present, so each name
			// may appear only once in this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidOnline", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidOnlineAmountOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidOnlineAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidOnlinePercentOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidOnlinePercent", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDateDay", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDateAmountOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDateAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDatePercentOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PaidToDatePercent", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("EnoughCreditOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("EnoughCreditAmountOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("EnoughCreditAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("EnoughCreditPercentOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("EnoughCreditPercent", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDealler", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerMonths", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerToDay", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerAmountOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerPercentOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GoodDeallerPercent", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("MaxAmountOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("MaxAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("MaxPercentOn", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("MaxPercent", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("OnlyForWithoutDebtPerson", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			// Entries are keyed by column name, not by position, so the order of these calls has
			// no effect on lookups.
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class by creating the datatable columns and configures the datatable.</summary>
		protected override void InitClass()
		{
			// Names the DataTable after the view, the same string the public constructor passes to
			// the base.
			base.TableName = "EncouragementProfile1";
			// Each call creates a column with the given name and CLR type in base.Columns and
			// returns it for caching. The first argument is the name InitMembers later looks up,
			// so the two must match exactly. Id, InsertPersonId and UpdatePersonId are Int32
			// columns.
			_columnId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnTitle = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), base.Columns);
			// Every column in this list whose name ends in On is Boolean, as are PaidOnline,
			// PaidToDate, GoodDealler and OnlyForWithoutDebtPerson. Every Amount and Percent
			// column is Double.
			_columnPaidOnline = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidOnline", @"PaidOnline", typeof(System.Boolean), base.Columns);
			_columnPaidOnlineAmountOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidOnlineAmountOn", @"PaidOnlineAmountOn", typeof(System.Boolean), base.Columns);
			_columnPaidOnlineAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidOnlineAmount", @"PaidOnlineAmount", typeof(System.Double), base.Columns);
			_columnPaidOnlinePercentOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidOnlinePercentOn", @"PaidOnlinePercentOn", typeof(System.Boolean), base.Columns);
			_columnPaidOnlinePercent = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidOnlinePercent", @"PaidOnlinePercent", typeof(System.Double), base.Columns);
			_columnPaidToDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDate", @"PaidToDate", typeof(System.Boolean), base.Columns);
			// PaidToDateDay, like GoodDeallerMonths and GoodDeallerToDay, is an Int16 column, so a
			// value outside -32768 to 32767 cannot be stored in it.
			_columnPaidToDateDay = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDateDay", @"PaidToDateDay", typeof(System.Int16), base.Columns);
			_columnPaidToDateAmountOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDateAmountOn", @"PaidToDateAmountOn", typeof(System.Boolean), base.Columns);
			_columnPaidToDateAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDateAmount", @"PaidToDateAmount", typeof(System.Double), base.Columns);
			_columnPaidToDatePercentOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDatePercentOn", @"PaidToDatePercentOn", typeof(System.Boolean), base.Columns);
			_columnPaidToDatePercent = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PaidToDatePercent", @"PaidToDatePercent", typeof(System.Double), base.Columns);
			_columnEnoughCreditOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("EnoughCreditOn", @"EnoughCreditOn", typeof(System.Boolean), base.Columns);
			_columnEnoughCreditAmountOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("EnoughCreditAmountOn", @"EnoughCreditAmountOn", typeof(System.Boolean), base.Columns);
			_columnEnoughCreditAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("EnoughCreditAmount", @"EnoughCreditAmount", typeof(System.Double), base.Columns);
			_columnEnoughCreditPercentOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("EnoughCreditPercentOn", @"EnoughCreditPercentOn", typeof(System.Boolean), base.Columns);
			_columnEnoughCreditPercent = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("EnoughCreditPercent", @"EnoughCreditPercent", typeof(System.Double), base.Columns);
			_columnGoodDealler = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDealler", @"GoodDealler", typeof(System.Boolean), base.Columns);
			_columnGoodDeallerMonths = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerMonths", @"GoodDeallerMonths", typeof(System.Int16), base.Columns);
			_columnGoodDeallerToDay = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerToDay", @"GoodDeallerToDay", typeof(System.Int16), base.Columns);
			_columnGoodDeallerAmountOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerAmountOn", @"GoodDeallerAmountOn", typeof(System.Boolean), base.Columns);
			_columnGoodDeallerAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerAmount", @"GoodDeallerAmount", typeof(System.Double), base.Columns);
			_columnGoodDeallerPercentOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerPercentOn", @"GoodDeallerPercentOn", typeof(System.Boolean), base.Columns);
			_columnGoodDeallerPercent = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GoodDeallerPercent", @"GoodDeallerPercent", typeof(System.Double), base.Columns);
			// Description and Title are String columns.
			_columnDescription = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), base.Columns);
			_columnMaxAmountOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("MaxAmountOn", @"MaxAmountOn", typeof(System.Boolean), base.Columns);
			_columnMaxAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("MaxAmount", @"MaxAmount", typeof(System.Double), base.Columns);
			_columnMaxPercentOn = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("MaxPercentOn", @"MaxPercentOn", typeof(System.Boolean), base.Columns);
			_columnMaxPercent = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("MaxPercent", @"MaxPercent", typeof(System.Double), base.Columns);
			_columnOnlyForWithoutDebtPerson = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("OnlyForWithoutDebtPerson", @"OnlyForWithoutDebtPerson", typeof(System.Boolean), base.Columns);
			// InsertDate and UpdateDate are String columns, not DateTime. Reading them gives text,
			// and sorting or comparing on them through the DataTable works on that text as stored,
			// not on date order.
			_columnInsertDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			// Fetched after the columns exist. This is the object that GetFieldsInfo returns.
			_fields = FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.EncouragementProfile1TypedView);
			// Called only on this path. Tables rebuilt by the serialization constructor go through
			// InitMembers, which does not make this call.
			OnInitialized();
		}

		/// <summary>Initializes the member variables of the class. </summary>
		private void InitMembers()
		{
			// The string indexer of DataColumnCollection returns null when no column has that
			// name. A name that differs from the one used in InitClass therefore leaves the field
			// null instead of throwing, and the fault only shows where the matching column
			// property is used.
			_columnId = base.Columns["Id"];
			_columnTitle = base.Columns["Title"];
			_columnPaidOnline = base.Columns["PaidOnline"];
			_columnPaidOnlineAmountOn = base.Columns["PaidOnlineAmountOn"];
			_columnPaidOnlineAmount = base.Columns["PaidOnlineAmount"];
			_columnPaidOnlinePercentOn = base.Columns["PaidOnlinePercentOn"];
			_columnPaidOnlinePercent = base.Columns["PaidOnlinePercent"];
			_columnPaidToDate = base.Columns["PaidToDate"];
			_columnPaidToDateDay = base.Columns["PaidToDateDay"];
			_columnPaidToDateAmountOn = base.Columns["PaidToDateAmountOn"];
			_columnPaidToDateAmount = base.Columns["PaidToDateAmount"];
			_columnPaidToDatePercentOn = base.Columns["PaidToDatePercentOn"];
			_columnPaidToDatePercent = base.Columns["PaidToDatePercent"];
			_columnEnoughCreditOn = base.Columns["EnoughCreditOn"];
			_columnEnoughCreditAmountOn = base.Columns["EnoughCreditAmountOn"];
			_columnEnoughCreditAmount = base.Columns["EnoughCreditAmount"];
			_columnEnoughCreditPercentOn = base.Columns["EnoughCreditPercentOn"];
			_columnEnoughCreditPercent = base.Columns["EnoughCreditPercent"];
			_columnGoodDealler = base.Columns["GoodDealler"];
			_columnGoodDeallerMonths = base.Columns["GoodDeallerMonths"];
			_columnGoodDeallerToDay = base.Columns["GoodDeallerToDay"];
			_columnGoodDeallerAmountOn = base.Columns["GoodDeallerAmountOn"];
			_columnGoodDeallerAmount = base.Columns["GoodDeallerAmount"];
			_columnGoodDeallerPercentOn = base.Columns["GoodDeallerPercentOn"];
			_columnGoodDeallerPercent = base.Columns["GoodDeallerPercent"];
			_columnDescription = base.Columns["Description"];
			_columnMaxAmountOn = base.Columns["MaxAmountOn"];
			_columnMaxAmount = base.Columns["MaxAmount"];
			_columnMaxPercentOn = base.Columns["MaxPercentOn"];
			_columnMaxPercent = base.Columns["MaxPercent"];
			_columnOnlyForWithoutDebtPerson = base.Columns["OnlyForWithoutDebtPerson"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Re-fetched from the factory, so the table has field descriptions even on the
			// serialization path, where InitClass did not run.
			_fields = FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.EncouragementProfile1TypedView);
		}

		/// <summary>Creates a clone of this datatable, and re-binds the typed columns.</summary>
		public override System.Data.DataTable Clone()
		{
			// DataTable.Clone builds the new table through CreateInstance, so the result is an
			// EncouragementProfile1TypedView and the cast holds. It copies the schema but no rows.
			EncouragementProfile1TypedView cloneToReturn = ((EncouragementProfile1TypedView)(base.Clone()));
			// Points the clone's cached column references and field descriptions at columns found
			// by name in the clone's own Columns collection, so its typed column properties refer
			// to the clone's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		protected override System.Data.DataTable CreateInstance()
		{
			// DataTable calls this when it needs another table of this type, as Clone does. Going
			// through the public constructor means the new table starts with the full column set
			// from InitClass.
			return new EncouragementProfile1TypedView();
		}
		#region Class Property Declarations
		/// <summary>Returns the hashtable with the custom properties for this TypedView type.</summary>
		public static System.Collections.Hashtable CustomProperties { get {return _customProperties;} }

		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView type.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties { get {return _fieldsCustomProperties;} }

		/// <summary>Returns the hashtable with the custom properties for this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return CustomProperties;} }

		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;} }

		/// <summary>Represents the column Id in the typed view.</summary>
		internal System.Data.DataColumn IdColumn { get { return _columnId;} }
		/// <summary>Represents the column Title in the typed view.</summary>
		internal System.Data.DataColumn TitleColumn { get { return _columnTitle;} }
		/// <summary>Represents the column PaidOnline in the typed view.</summary>
		internal System.Data.DataColumn PaidOnlineColumn { get { return _columnPaidOnline;} }
		/// <summary>Represents the column PaidOnlineAmountOn in the typed view.</summary>
		internal System.Data.DataColumn PaidOnlineAmountOnColumn { get { return _columnPaidOnlineAmountOn;} }
		/// <summary>Represents the column PaidOnlineAmount in the typed view.</summary>
		internal System.Data.DataColumn PaidOnlineAmountColumn { get { return _columnPaidOnlineAmount;} }
		/// <summary>Represents the column PaidOnlinePercentOn in the typed view.</summary>
		internal System.Data.DataColumn PaidOnlinePercentOnColumn { get { return _columnPaidOnlinePercentOn;} }
		/// <summary>Represents the column PaidOnlinePercent in the typed view.</summary>
		internal System.Data.DataColumn PaidOnlinePercentColumn { get { return _columnPaidOnlinePercent;} }
		/// <summary>Represents the column PaidToDate in the typed view.</summary>
		internal System.Data.DataColumn PaidToDateColumn { get { return _columnPaidToDate;} }
		/// <summary>Represents the column PaidToDateDay in the typed view.</summary>
		internal System.Data.DataColumn PaidToDateDayColumn { get { return _columnPaidToDateDay;} }
		/// <summary>Represents the column PaidToDateAmountOn in the typed view.</summary>
		internal System.Data.DataColumn PaidToDateAmountOnColumn { get { return _columnPaidToDateAmountOn;} }
		/// <summary>Represents the column PaidToDateAmount in the typed view.</summary>
		internal System.Data.DataColumn PaidToDateAmountColumn { get { return _columnPaidToDateAmount;} }
		/// <summary>Represents the column PaidToDatePercentOn in the typed view.</summary>
		internal System.Data.DataColumn PaidToDatePercentOnColumn { get { return _columnPaidToDatePercentOn;} }
		/// <summary>Represents the column PaidToDatePercent in the typed view.</summary>
		internal System.Data.DataColumn PaidToDatePercentColumn { get { return _columnPaidToDatePercent;} }
		/// <summary>Represents the column EnoughCreditOn in the typed view.</summary>
		internal System.Data.DataColumn EnoughCreditOnColumn { get { return _columnEnoughCreditOn;} }
		/// <summary>Represents the column EnoughCreditAmountOn in the typed view.</summary>
		internal System.Data.DataColumn EnoughCreditAmountOnColumn { get { return _columnEnoughCreditAmountOn;} }
		/// <summary>Represents the column EnoughCreditAmount in the typed view.</summary>
		internal System.Data.DataColumn EnoughCreditAmountColumn { get { return _columnEnoughCreditAmount;} }
		/// <summary>Represents the column EnoughCreditPercentOn in the typed view.</summary>
		internal System.Data.DataColumn EnoughCreditPercentOnColumn { get { return _columnEnoughCreditPercentOn;} }
		/// <summary>Represents the column EnoughCreditPercent in the typed view.</summary>
		internal System.Data.DataColumn EnoughCreditPercentColumn { get { return _columnEnoughCreditPercent;} }
		/// <summary>Represents the column GoodDealler in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerColumn { get { return _columnGoodDealler;} }
		/// <summary>Represents the column GoodDeallerMonths in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerMonthsColumn { get { return _columnGoodDeallerMonths;} }
		/// <summary>Represents the column GoodDeallerToDay in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerToDayColumn { get { return _columnGoodDeallerToDay;} }
		/// <summary>Represents the column GoodDeallerAmountOn in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerAmountOnColumn { get { return _columnGoodDeallerAmountOn;} }
		/// <summary>Represents the column GoodDeallerAmount in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerAmountColumn { get { return _columnGoodDeallerAmount;} }
		/// <summary>Represents the column GoodDeallerPercentOn in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerPercentOnColumn { get { return _columnGoodDeallerPercentOn;} }
		/// <summary>Represents the column GoodDeallerPercent in the typed view.</summary>
		internal System.Data.DataColumn GoodDeallerPercentColumn { get { return _columnGoodDeallerPercent;} }
		/// <summary>Represents the column Description in the typed view.</summary>
		internal System.Data.DataColumn DescriptionColumn { get { return _columnDescription;} }
		/// <summary>Represents the column MaxAmountOn in the typed view.</summary>
		internal System.Data.DataColumn MaxAmountOnColumn { get { return _columnMaxAmountOn;} }
		/// <summary>Represents the column MaxAmount in the typed view.</summary>
		internal System.Data.DataColumn MaxAmountColumn { get { return _columnMaxAmount;} }
		/// <summary>Represents the column MaxPercentOn in the typed view.</summary>
		internal System.Data.DataColumn MaxPercentOnColumn { get { return _columnMaxPercentOn;} }
		/// <summary>Represents the column MaxPercent in the typed view.</summary>
		internal System.Data.DataColumn MaxPercentColumn { get { return _columnMaxPercent;} }
		/// <summary>Represents the column OnlyForWithoutDebtPerson in the typed view.</summary>
		internal System.Data.DataColumn OnlyForWithoutDebtPersonColumn { get { return _columnOnlyForWithoutDebtPerson;} }
		/// <summary>Represents the column InsertDate in the typed view.</summary>
		internal System.Data.DataColumn InsertDateColumn { get { return _columnInsertDate;} }
		/// <summary>Represents the column InsertPersonId in the typed view.</summary>
		internal System.Data.DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;} }
		/// <summary>Represents the column UpdateDate in the typed view.</summary>
		internal System.Data.DataColumn UpdateDateColumn { get { return _columnUpdateDate;} }
		/// <summary>Represents the column UpdatePersonId in the typed view.</summary>
		internal System.Data.DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;} }
		/// <summary>
		/// Explicit implementation, so this Count is reached only through an ITypedView2 reference.
		/// It forwards to the base class's Count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }
		#endregion
	}
}
