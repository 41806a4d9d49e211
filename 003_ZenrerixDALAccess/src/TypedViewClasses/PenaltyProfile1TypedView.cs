using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Data;
using System.Collections;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view code, represents a strongly typed in-memory structure of the view 'PenaltyProfile1'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[ToolboxItem(true)]
	[DesignTimeVisible(true)]
	public class PenaltyProfile1TypedView : TypedViewBase<PenaltyProfile1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnTitle;
		private DataColumn _columnDescription;
		private DataColumn _columnActive;
		private DataColumn _columnNopenaltyForEmptyUnits;
		private DataColumn _columnOnlyForLastDues;
		private DataColumn _columnAfterSpecifiedDeadline;
		private DataColumn _columnPaymentDeadlineDays;
		private DataColumn _columnMonthlyOrDaily;
		private DataColumn _columnAmountOn;
		private DataColumn _columnAmount;
		private DataColumn _columnPercentOn;
		private DataColumn _columnPercent;
		private DataColumn _columnNumberOfOccurrenceOn;
		private DataColumn _columnNumberOfOccurrence;
		private DataColumn _columnMaxForEndOfMonthOn;
		private DataColumn _columnMaxForEndOfYearOn;
		private DataColumn _columnValidDateFromOn;
		private DataColumn _columnValidDateFrom;
		private DataColumn _columnValidDateToOn;
		private DataColumn _columnValidDateTo;
		private DataColumn _columnValidAmountFromOn;
		private DataColumn _columnValidAmountFrom;
		private DataColumn _columnValidAmountToOn;
		private DataColumn _columnValidAmountTo;
		private DataColumn _columnTotalDuesFromOn;
		private DataColumn _columnTotalDuesFrom;
		private DataColumn _columnTotalDuesToOn;
		private DataColumn _columnTotalDuesTo;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;

		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// This must match the number of columns created in InitClass, which is 33: Id through
		/// UpdatePersonId, one per _column field above.
		/// </summary>
		private const int AmountOfFields = 33;
		#endregion
		
		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this class or derived classes is constructed.</summary>
		static PenaltyProfile1TypedView()
		{
			// The static constructor runs once, before the first instance, so the shared
			// hashtables exist before any CustomProperties getter can return them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public PenaltyProfile1TypedView() : base("PenaltyProfile1")
		{
			// InitClass creates all columns and the fields object. Every column accessor depends
			// on it having run.
			InitClass();
		}
		
		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected PenaltyProfile1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// This constructor binds the column fields again only when serialization optimization
			// is None. Otherwise it leaves them unset, and the column accessors return null until
			// something assigns them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// This binds the column fields by name to the columns restored by the base
				// deserializer.
				InitMembers();
			}
		}
		
		#endregion

		/// <summary>Returns the IEntityFields2 implementation of this instance. See the class summary for further details.</summary>
		/// <returns>The IEntityFields2 implementation of this instance.</returns>
		public virtual IEntityFields2 GetFieldsInfo() 
		{
			// This is null until InitClass or InitMembers has run.
			return _fields;
		}
		
		/// <summary>Factory method for creating new <see cref="DataRow"/> instances based on this table's schema.</summary>
		/// <param name="rowBuilder">[in] A <see cref="DataRowBuilder"/> instance that is used internally in a <see cref="DataTable"/> to create <see cref="DataRow"/>'s.</param>
		/// <returns>A new <see cref="DataRow"/> instance with the schema of this <see cref="DataTable"/> instance.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// The row is bound to this table's column fields, so those fields must be set before
			// any row is created.
			return new PenaltyProfile1Row(rowBuilder);
		}
		private static void SetupCustomPropertyHashtables()
		{
			// These tables are static and shared by every instance. Anything added to them is
			// visible to all PenaltyProfile1TypedView tables.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty hashtable. The keys must match the column names
			// created in InitClass, and Hashtable.Add throws on a duplicate key, so each name may
			// appear only once.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NopenaltyForEmptyUnits", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("OnlyForLastDues", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AfterSpecifiedDeadline", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaymentDeadlineDays", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MonthlyOrDaily", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AmountOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PercentOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Percent", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfOccurrenceOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NumberOfOccurrence", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MaxForEndOfMonthOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("MaxForEndOfYearOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidDateFromOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidDateFrom", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidDateToOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidDateTo", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidAmountFromOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidAmountFrom", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidAmountToOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ValidAmountTo", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TotalDuesFromOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TotalDuesFrom", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TotalDuesToOn", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TotalDuesTo", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// The column names here must match the lookups in InitMembers exactly, or a
			// deserialized or cloned table gets null column fields.
			TableName = "PenaltyProfile1";
			this._columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			this._columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), this.Columns);
			this._columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), this.Columns);
			this._columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", @"Active", typeof(System.Boolean), this.Columns);
			this._columnNopenaltyForEmptyUnits = GeneralUtils.CreateTypedDataTableColumn("NopenaltyForEmptyUnits", @"NopenaltyForEmptyUnits", typeof(System.Boolean), this.Columns);
			this._columnOnlyForLastDues = GeneralUtils.CreateTypedDataTableColumn("OnlyForLastDues", @"OnlyForLastDues", typeof(System.Boolean), this.Columns);
			this._columnAfterSpecifiedDeadline = GeneralUtils.CreateTypedDataTableColumn("AfterSpecifiedDeadline", @"AfterSpecifiedDeadline", typeof(System.Boolean), this.Columns);
			// PaymentDeadlineDays is Int16, so values must fit in -32768 to 32767; a stored value
			// of another type fails on the typed cast.
			this._columnPaymentDeadlineDays = GeneralUtils.CreateTypedDataTableColumn("PaymentDeadlineDays", @"PaymentDeadlineDays", typeof(System.Int16), this.Columns);
			this._columnMonthlyOrDaily = GeneralUtils.CreateTypedDataTableColumn("MonthlyOrDaily", @"MonthlyOrDaily", typeof(System.String), this.Columns);
			this._columnAmountOn = GeneralUtils.CreateTypedDataTableColumn("AmountOn", @"AmountOn", typeof(System.Boolean), this.Columns);
			this._columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), this.Columns);
			this._columnPercentOn = GeneralUtils.CreateTypedDataTableColumn("PercentOn", @"PercentOn", typeof(System.Boolean), this.Columns);
			// Percent is Single while the amount columns are Double, so callers must cast to float
			// when reading it.
			this._columnPercent = GeneralUtils.CreateTypedDataTableColumn("Percent", @"Percent", typeof(System.Single), this.Columns);
			this._columnNumberOfOccurrenceOn = GeneralUtils.CreateTypedDataTableColumn("NumberOfOccurrenceOn", @"NumberOfOccurrenceOn", typeof(System.Boolean), this.Columns);
			// NumberOfOccurrence is also Int16.
			this._columnNumberOfOccurrence = GeneralUtils.CreateTypedDataTableColumn("NumberOfOccurrence", @"NumberOfOccurrence", typeof(System.Int16), this.Columns);
			this._columnMaxForEndOfMonthOn = GeneralUtils.CreateTypedDataTableColumn("MaxForEndOfMonthOn", @"MaxForEndOfMonthOn", typeof(System.Boolean), this.Columns);
			this._columnMaxForEndOfYearOn = GeneralUtils.CreateTypedDataTableColumn("MaxForEndOfYearOn", @"MaxForEndOfYearOn", typeof(System.Boolean), this.Columns);
			// The validity-range columns come in pairs: a Boolean "On" column next to its value
			// column. The value columns have no checks of their own here.
			this._columnValidDateFromOn = GeneralUtils.CreateTypedDataTableColumn("ValidDateFromOn", @"ValidDateFromOn", typeof(System.Boolean), this.Columns);
			// Validity dates are stored as strings, not DateTime, so any ordering or range test on
			// them depends on the string format.
			this._columnValidDateFrom = GeneralUtils.CreateTypedDataTableColumn("ValidDateFrom", @"ValidDateFrom", typeof(System.String), this.Columns);
			this._columnValidDateToOn = GeneralUtils.CreateTypedDataTableColumn("ValidDateToOn", @"ValidDateToOn", typeof(System.Boolean), this.Columns);
			this._columnValidDateTo = GeneralUtils.CreateTypedDataTableColumn("ValidDateTo", @"ValidDateTo", typeof(System.String), this.Columns);
			this._columnValidAmountFromOn = GeneralUtils.CreateTypedDataTableColumn("ValidAmountFromOn", @"ValidAmountFromOn", typeof(System.Boolean), this.Columns);
			this._columnValidAmountFrom = GeneralUtils.CreateTypedDataTableColumn("ValidAmountFrom", @"ValidAmountFrom", typeof(System.Double), this.Columns);
			this._columnValidAmountToOn = GeneralUtils.CreateTypedDataTableColumn("ValidAmountToOn", @"ValidAmountToOn", typeof(System.Boolean), this.Columns);
			this._columnValidAmountTo = GeneralUtils.CreateTypedDataTableColumn("ValidAmountTo", @"ValidAmountTo", typeof(System.Double), this.Columns);
			this._columnTotalDuesFromOn = GeneralUtils.CreateTypedDataTableColumn("TotalDuesFromOn", @"TotalDuesFromOn", typeof(System.Boolean), this.Columns);
			this._columnTotalDuesFrom = GeneralUtils.CreateTypedDataTableColumn("TotalDuesFrom", @"TotalDuesFrom", typeof(System.Double), this.Columns);
			this._columnTotalDuesToOn = GeneralUtils.CreateTypedDataTableColumn("TotalDuesToOn", @"TotalDuesToOn", typeof(System.Boolean), this.Columns);
			this._columnTotalDuesTo = GeneralUtils.CreateTypedDataTableColumn("TotalDuesTo", @"TotalDuesTo", typeof(System.Double), this.Columns);
			this._columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			this._columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			this._columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			this._columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// The fields object is created by the factory for this typed view type and is returned
			// by GetFieldsInfo.
			this._fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyProfile1TypedView);
			// OnInitialized runs last, after every column and the fields object are set, so code
			// hooked there can rely on them.
			OnInitialized();
		}

		/// <summary>Initializes the member variables</summary>
		private void InitMembers()
		{
			// Column fields are looked up by name in the existing Columns collection instead of
			// being created again, which avoids adding duplicate columns.
			this._columnId = base.Columns["Id"];
			this._columnTitle = base.Columns["Title"];
			this._columnDescription = base.Columns["Description"];
			this._columnActive = base.Columns["Active"];
			this._columnNopenaltyForEmptyUnits = base.Columns["NopenaltyForEmptyUnits"];
			this._columnOnlyForLastDues = base.Columns["OnlyForLastDues"];
			this._columnAfterSpecifiedDeadline = base.Columns["AfterSpecifiedDeadline"];
			this._columnPaymentDeadlineDays = base.Columns["PaymentDeadlineDays"];
			this._columnMonthlyOrDaily = base.Columns["MonthlyOrDaily"];
			this._columnAmountOn = base.Columns["AmountOn"];
			this._columnAmount = base.Columns["Amount"];
			this._columnPercentOn = base.Columns["PercentOn"];
			this._columnPercent = base.Columns["Percent"];
			this._columnNumberOfOccurrenceOn = base.Columns["NumberOfOccurrenceOn"];
			this._columnNumberOfOccurrence = base.Columns["NumberOfOccurrence"];
			this._columnMaxForEndOfMonthOn = base.Columns["MaxForEndOfMonthOn"];
			this._columnMaxForEndOfYearOn = base.Columns["MaxForEndOfYearOn"];
			this._columnValidDateFromOn = base.Columns["ValidDateFromOn"];
			this._columnValidDateFrom = base.Columns["ValidDateFrom"];
			this._columnValidDateToOn = base.Columns["ValidDateToOn"];
			this._columnValidDateTo = base.Columns["ValidDateTo"];
			this._columnValidAmountFromOn = base.Columns["ValidAmountFromOn"];
			this._columnValidAmountFrom = base.Columns["ValidAmountFrom"];
			this._columnValidAmountToOn = base.Columns["ValidAmountToOn"];
			this._columnValidAmountTo = base.Columns["ValidAmountTo"];
			this._columnTotalDuesFromOn = base.Columns["TotalDuesFromOn"];
			this._columnTotalDuesFrom = base.Columns["TotalDuesFrom"];
			this._columnTotalDuesToOn = base.Columns["TotalDuesToOn"];
			this._columnTotalDuesTo = base.Columns["TotalDuesTo"];
			this._columnInsertDate = base.Columns["InsertDate"];
			this._columnInsertPersonId = base.Columns["InsertPersonId"];
			this._columnUpdateDate = base.Columns["UpdateDate"];
			this._columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// The fields object is not serialized with the table, so it is created again here just
			// as in InitClass.
			this._fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyProfile1TypedView);
		}
		
		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone creates its instance through CreateInstance and copies the schema.
			PenaltyProfile1TypedView cloneToReturn = ((PenaltyProfile1TypedView)(base.Clone()));
			// This binds the clone's column fields to the clone's own Columns by name. Without it,
			// those fields could still point at this table's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>A new instance of the PenaltyProfile1TypedView class.</returns>
		protected override DataTable CreateInstance()
		{
			// Using the public constructor means InitClass runs, so the new instance has the full
			// column set.
			return new PenaltyProfile1TypedView();
		}
		
		#region Custom Properties
		/// <summary>Returns the hashtable with the custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties
		{
			// This returns the shared static table, so changes made through it affect every
			// instance.
			get { return _customProperties;}
		}
		
		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Returns the hashtable with the custom properties for this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// This instance view returns the same shared static table as CustomProperties.
			get { return PenaltyProfile1TypedView.CustomProperties;}
		}

		/// <summary>Returns the hashtable with the custom properties for the fields this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return PenaltyProfile1TypedView.FieldsCustomProperties;}
		}
		#endregion
		

		#region Table Property Accessors
		
		/// <summary>Returns the datacolumn which stores the data for field 'Id'.</summary>
		internal DataColumn IdColumn
		{
			get { return this._columnId;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'Title'.</summary>
		internal DataColumn TitleColumn
		{
			get { return this._columnTitle;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'Description'.</summary>
		internal DataColumn DescriptionColumn
		{
			get { return this._columnDescription;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'Active'.</summary>
		internal DataColumn ActiveColumn
		{
			get { return this._columnActive;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'NopenaltyForEmptyUnits'.</summary>
		internal DataColumn NopenaltyForEmptyUnitsColumn
		{
			get { return this._columnNopenaltyForEmptyUnits;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'OnlyForLastDues'.</summary>
		internal DataColumn OnlyForLastDuesColumn
		{
			get { return this._columnOnlyForLastDues;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'AfterSpecifiedDeadline'.</summary>
		internal DataColumn AfterSpecifiedDeadlineColumn
		{
			get { return this._columnAfterSpecifiedDeadline;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'PaymentDeadlineDays'.</summary>
		internal DataColumn PaymentDeadlineDaysColumn
		{
			get { return this._columnPaymentDeadlineDays;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'MonthlyOrDaily'.</summary>
		internal DataColumn MonthlyOrDailyColumn
		{
			get { return this._columnMonthlyOrDaily;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'AmountOn'.</summary>
		internal DataColumn AmountOnColumn
		{
			get { return this._columnAmountOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'Amount'.</summary>
		internal DataColumn AmountColumn
		{
			get { return this._columnAmount;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'PercentOn'.</summary>
		internal DataColumn PercentOnColumn
		{
			get { return this._columnPercentOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'Percent'.</summary>
		internal DataColumn PercentColumn
		{
			get { return this._columnPercent;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'NumberOfOccurrenceOn'.</summary>
		internal DataColumn NumberOfOccurrenceOnColumn
		{
			get { return this._columnNumberOfOccurrenceOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'NumberOfOccurrence'.</summary>
		internal DataColumn NumberOfOccurrenceColumn
		{
			get { return this._columnNumberOfOccurrence;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'MaxForEndOfMonthOn'.</summary>
		internal DataColumn MaxForEndOfMonthOnColumn
		{
			get { return this._columnMaxForEndOfMonthOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'MaxForEndOfYearOn'.</summary>
		internal DataColumn MaxForEndOfYearOnColumn
		{
			get { return this._columnMaxForEndOfYearOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidDateFromOn'.</summary>
		internal DataColumn ValidDateFromOnColumn
		{
			get { return this._columnValidDateFromOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidDateFrom'.</summary>
		internal DataColumn ValidDateFromColumn
		{
			get { return this._columnValidDateFrom;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidDateToOn'.</summary>
		internal DataColumn ValidDateToOnColumn
		{
			get { return this._columnValidDateToOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidDateTo'.</summary>
		internal DataColumn ValidDateToColumn
		{
			get { return this._columnValidDateTo;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidAmountFromOn'.</summary>
		internal DataColumn ValidAmountFromOnColumn
		{
			get { return this._columnValidAmountFromOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidAmountFrom'.</summary>
		internal DataColumn ValidAmountFromColumn
		{
			get { return this._columnValidAmountFrom;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidAmountToOn'.</summary>
		internal DataColumn ValidAmountToOnColumn
		{
			get { return this._columnValidAmountToOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'ValidAmountTo'.</summary>
		internal DataColumn ValidAmountToColumn
		{
			get { return this._columnValidAmountTo;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'TotalDuesFromOn'.</summary>
		internal DataColumn TotalDuesFromOnColumn
		{
			get { return this._columnTotalDuesFromOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'TotalDuesFrom'.</summary>
		internal DataColumn TotalDuesFromColumn
		{
			get { return this._columnTotalDuesFrom;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'TotalDuesToOn'.</summary>
		internal DataColumn TotalDuesToOnColumn
		{
			get { return this._columnTotalDuesToOn;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'TotalDuesTo'.</summary>
		internal DataColumn TotalDuesToColumn
		{
			get { return this._columnTotalDuesTo;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'InsertDate'.</summary>
		internal DataColumn InsertDateColumn
		{
			get { return this._columnInsertDate;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'InsertPersonId'.</summary>
		internal DataColumn InsertPersonIdColumn
		{
			get { return this._columnInsertPersonId;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'UpdateDate'.</summary>
		internal DataColumn UpdateDateColumn
		{
			get { return this._columnUpdateDate;}
		}
		
		/// <summary>Returns the datacolumn which stores the data for field 'UpdatePersonId'.</summary>
		internal DataColumn UpdatePersonIdColumn
		{
			get { return this._columnUpdatePersonId;}
		}
		#endregion

		/// <summary>Gets the amount of rows in this typed view.</summary>
		int ITypedView2.Count 
		{
			// Count is implemented explicitly, so it is reached only through an ITypedView2
			// reference; it delegates to the base row count.
			get { return base.Count;}
		}
	}
}
