#region Using directives


using System;
using System.Data;
using System.Collections;
using System.ComponentModel;
using System.Runtime.Serialization;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

using SD.LLBLGen.Pro.ORMSupportClasses;


using Zenrerix.DALAccess;
using Zenrerix.DALAccess.TypedViewClasses;



#endregion

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the typed view 'Due1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Due1TypedView : TypedViewBase<Due1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Column references are cached so typed rows can index by DataColumn; they are set by
		/// InitClass on construction and reassigned by InitMembers after clone or fast
		/// deserialization.
		/// </summary>
		private DataColumn	_columnId, _columnAdditionalTitle, _columnDuesDate, _columnPaid, _columnAmount, _columnPaidAmount;
		private DataColumn	_columnPaidDate, _columnUnitIdnew, _columnPersonId, _columnPersonUnitId, _columnIsSystematic, _columnShared;
		private DataColumn	_columnNoPenalty, _columnComments, _columnDuesKindId, _columnCostId, _columnPaymentDeadline, _columnGroupId;
		private DataColumn	_columnInsertDate, _columnInsertPersonId, _columnUpdateDate, _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
/// <summary>
/// Must match the 22 columns created in InitClass and the 22 entries added in
/// SetupCustomPropertyHashtables; adding a column means updating all three.
/// </summary>
private const int AmountOfFields = 22;
		#endregion

		#region Class Constructors
		/// <summary> Static CTor for setting up custom property hashtables. </summary>
		static Due1TypedView()
		{
			// Runs once per type before first use, so the static hashtables are shared by every
			// instance and never rebuilt.
			SetupCustomPropertyHashtables();
		}


		/// <summary>CTor</summary>
		public Due1TypedView():base("Due1")
		{
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected Due1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}
		#endregion

		/// <summary>Gets the fields of this typed view</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}



		/// <summary>
		/// Explicit implementation forwards the interface count to the DataTable row count.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }



		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Supplied row builder to pass to the typed row</param>
		/// <returns>the new typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Called by the data adapter for each filled row; returning the typed row is what lets
			// Due1Row accessors work on filled data.
			return new Due1Row(rowBuilder);
		}


	
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Type-level custom properties stay empty; only per-field tables are filled below.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			// Each field gets its own empty hashtable; keys must match the column names, and a
			// duplicate key would make Hashtable.Add throw in the static constructor.
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AdditionalTitle", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Paid", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaidAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaidDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsSystematic", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Shared", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NoPenalty", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comments", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesKindId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PaymentDeadline", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initialize the datatable</summary>
		protected override void InitClass()
		{
			// Column order below fixes the column ordinal in the table and must match the order
			// used when filling from the view.
			TableName = "Due1";		
			// 
			// _columnId
			//
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			// 
			// _columnAdditionalTitle
			//
			_columnAdditionalTitle = GeneralUtils.CreateTypedDataTableColumn("AdditionalTitle", @"AdditionalTitle", typeof(System.String), base.Columns);
			// 
			// _columnDuesDate
			//
			_columnDuesDate = GeneralUtils.CreateTypedDataTableColumn("DuesDate", @"DuesDate", typeof(System.String), base.Columns);
			// 
			// _columnPaid
			//
			_columnPaid = GeneralUtils.CreateTypedDataTableColumn("Paid", @"Paid", typeof(System.Boolean), base.Columns);
			// 
			// _columnAmount
			//
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), base.Columns);
			// 
			// _columnPaidAmount
			//
			_columnPaidAmount = GeneralUtils.CreateTypedDataTableColumn("PaidAmount", @"PaidAmount", typeof(System.Double), base.Columns);
			// 
			// _columnPaidDate
			//
			_columnPaidDate = GeneralUtils.CreateTypedDataTableColumn("PaidDate", @"PaidDate", typeof(System.String), base.Columns);
			// 
			// _columnUnitIdnew
			//
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", @"UnitIdnew", typeof(System.Int32), base.Columns);
			// 
			// _columnPersonId
			//
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), base.Columns);
			// 
			// _columnPersonUnitId
			//
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), base.Columns);
			// 
			// _columnIsSystematic
			//
			_columnIsSystematic = GeneralUtils.CreateTypedDataTableColumn("IsSystematic", @"IsSystematic", typeof(System.Boolean), base.Columns);
			// 
			// _columnShared
			//
			_columnShared = GeneralUtils.CreateTypedDataTableColumn("Shared", @"Shared", typeof(System.Boolean), base.Columns);
			// 
			// _columnNoPenalty
			//
			_columnNoPenalty = GeneralUtils.CreateTypedDataTableColumn("NoPenalty", @"NoPenalty", typeof(System.Boolean), base.Columns);
			// 
			// _columnComments
			//
			_columnComments = GeneralUtils.CreateTypedDataTableColumn("Comments", @"Comments", typeof(System.String), base.Columns);
			// 
			// _columnDuesKindId
			//
			_columnDuesKindId = GeneralUtils.CreateTypedDataTableColumn("DuesKindId", @"DuesKindId", typeof(System.Int32), base.Columns);
			// 
			// _columnCostId
			//
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", @"CostId", typeof(System.Int32), base.Columns);
			// 
			// _columnPaymentDeadline
			//
			_columnPaymentDeadline = GeneralUtils.CreateTypedDataTableColumn("PaymentDeadline", @"PaymentDeadline", typeof(System.String), base.Columns);
			// 
			// _columnGroupId
			//
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), base.Columns);
			// 
			// _columnInsertDate
			//
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			// 
			// _columnInsertPersonId
			//
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			// 
			// _columnUpdateDate
			//
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			// 
			// _columnUpdatePersonId
			//
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// Fields are created after the columns so the field set and the DataTable schema
			// describe the same view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Due1TypedView);
			// Raised only after all columns and fields exist, so handlers can rely on a complete
			// schema.
			OnInitialized();
		}

		/// <summary> Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Id
			_columnId = base.Columns["Id"];
			// AdditionalTitle
			_columnAdditionalTitle = base.Columns["AdditionalTitle"];
			// DuesDate
			_columnDuesDate = base.Columns["DuesDate"];
			// Paid
			_columnPaid = base.Columns["Paid"];
			// Amount
			_columnAmount = base.Columns["Amount"];
			// PaidAmount
			_columnPaidAmount = base.Columns["PaidAmount"];
			// PaidDate
			_columnPaidDate = base.Columns["PaidDate"];
			// UnitIdnew
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			// PersonId
			_columnPersonId = base.Columns["PersonId"];
			// PersonUnitId
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			// IsSystematic
			_columnIsSystematic = base.Columns["IsSystematic"];
			// Shared
			_columnShared = base.Columns["Shared"];
			// NoPenalty
			_columnNoPenalty = base.Columns["NoPenalty"];
			// Comments
			_columnComments = base.Columns["Comments"];
			// DuesKindId
			_columnDuesKindId = base.Columns["DuesKindId"];
			// CostId
			_columnCostId = base.Columns["CostId"];
			// PaymentDeadline
			_columnPaymentDeadline = base.Columns["PaymentDeadline"];
			// GroupId
			_columnGroupId = base.Columns["GroupId"];
			// InsertDate
			_columnInsertDate = base.Columns["InsertDate"];
			// InsertPersonId
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			// UpdateDate
			_columnUpdateDate = base.Columns["UpdateDate"];
			// UpdatePersonId
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// Columns are looked up by name, so a renamed column in InitClass must be renamed here
			// too or the reference becomes null.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Due1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema but not these private column fields, so InitMembers
			// must run on the clone before any typed row access.
			Due1TypedView cloneToReturn = (Due1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable.Clone uses this to create the empty table; returning the typed view keeps
			// the clone castable to Due1TypedView.
			return new Due1TypedView();
		}


		#region Custom Typed View Code
		/// <summary>Gets the collection with all the Custom Properties</summary>
		public static Hashtable CustomProperties
		{
			// Returns the shared static table, so changes made through any instance are seen by
			// all.
			get { return _customProperties;}
		}

		/// <summary>Gets the collection with all the Custom Properties for this type.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// Instance access to the same static table, for callers holding only an instance.
			get { return CustomProperties;}
		}

		/// <summary>Gets the collection with all the Fields Custom Properties</summary>
		public static Hashtable FieldsCustomProperties
		{
			// Keyed by field name; each value is that field's own hashtable.
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the collection with all the Fields Custom Properties for this type.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			// Instance access to the same static per-field table.
			get { return FieldsCustomProperties;}
		}
		#endregion

	
		/// <summary>Gets the columnname for Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Gets the columnname for AdditionalTitle</summary>
		internal DataColumn AdditionalTitleColumn { get { return _columnAdditionalTitle; } }
		/// <summary>Gets the columnname for DuesDate</summary>
		internal DataColumn DuesDateColumn { get { return _columnDuesDate; } }
		/// <summary>Gets the columnname for Paid</summary>
		internal DataColumn PaidColumn { get { return _columnPaid; } }
		/// <summary>Gets the columnname for Amount</summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Gets the columnname for PaidAmount</summary>
		internal DataColumn PaidAmountColumn { get { return _columnPaidAmount; } }
		/// <summary>Gets the columnname for PaidDate</summary>
		internal DataColumn PaidDateColumn { get { return _columnPaidDate; } }
		/// <summary>Gets the columnname for UnitIdnew</summary>
		internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew; } }
		/// <summary>Gets the columnname for PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Gets the columnname for PersonUnitId</summary>
		internal DataColumn PersonUnitIdColumn { get { return _columnPersonUnitId; } }
		/// <summary>Gets the columnname for IsSystematic</summary>
		internal DataColumn IsSystematicColumn { get { return _columnIsSystematic; } }
		/// <summary>Gets the columnname for Shared</summary>
		internal DataColumn SharedColumn { get { return _columnShared; } }
		/// <summary>Gets the columnname for NoPenalty</summary>
		internal DataColumn NoPenaltyColumn { get { return _columnNoPenalty; } }
		/// <summary>Gets the columnname for Comments</summary>
		internal DataColumn CommentsColumn { get { return _columnComments; } }
		/// <summary>Gets the columnname for DuesKindId</summary>
		internal DataColumn DuesKindIdColumn { get { return _columnDuesKindId; } }
		/// <summary>Gets the columnname for CostId</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId; } }
		/// <summary>Gets the columnname for PaymentDeadline</summary>
		internal DataColumn PaymentDeadlineColumn { get { return _columnPaymentDeadline; } }
		/// <summary>Gets the columnname for GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>Gets the columnname for InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Gets the columnname for InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Gets the columnname for UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Gets the columnname for UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
	}
}
