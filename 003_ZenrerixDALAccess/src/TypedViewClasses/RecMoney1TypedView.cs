namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Summary description for RecMoney1.</summary>
	[System.Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class RecMoney1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<RecMoney1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Column references are cached so that row accessors avoid a lookup by name on every read.
		/// They are set only in InitClass and InitMembers.
		/// </summary>
		private System.Data.DataColumn	_columnId;
		private System.Data.DataColumn	_columnFkUnitId_;
		private System.Data.DataColumn	_columnRecDate;
		private System.Data.DataColumn	_columnAmount;
		private System.Data.DataColumn	_columnPayerId;
		private System.Data.DataColumn	_columnComment;
		private System.Data.DataColumn	_columnResidNo;
		private System.Data.DataColumn	_columnIsCancel;
		private System.Data.DataColumn	_columnGroupId_;
		private System.Data.DataColumn	_columnAccountId;
		private System.Data.DataColumn	_columnPayKind;
		private System.Data.DataColumn	_columnReferenceId;
		private System.Data.DataColumn	_columnOldCredit;
		private System.Data.DataColumn	_columnNewCredit;
		private System.Data.DataColumn	_columnExtraPaid;
		private System.Data.DataColumn	_columnOnlineOrderId;
		private System.Data.DataColumn	_columnChequeId;
		private System.Data.DataColumn	_columnRemainingDuesAmount;
		private System.Data.DataColumn	_columnRealReceivedDate;
		private System.Data.DataColumn	_columnInsertDate;
		private System.Data.DataColumn	_columnInsertPersonId;
		private System.Data.DataColumn	_columnUpdateDate;
		private System.Data.DataColumn	_columnUpdatePersonId;
		private System.Data.DataColumn	_columnManualPaymentId;

		/// <summary>
		/// GetFieldsInfo returns this instance as it stands, with no copy made. Changes a caller
		/// makes to it are seen by this view.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		private static System.Collections.Hashtable _customProperties;
		private static System.Collections.Hashtable _fieldsCustomProperties;
	
		#endregion

		#region Class Constants
		/// <summary>
		/// This must equal the number of columns created in InitClass, which is 24, from Id through
		/// ManualPaymentId. Update it together with those calls.
		/// </summary>
		private const int AmountOfFields = 24;
		#endregion


		/// <summary>Static constructor, sets up custom property hashtables.</summary>
		static RecMoney1TypedView()
		{
			// This runs once per type, before first use. The hashtables it builds are static, so
			// every RecMoney1TypedView instance shares them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary> 
		public RecMoney1TypedView() : 
				base("RecMoney1")
		{
			InitClass();
		}

		/// <summary>Protected Constructor for deserialization</summary> 
		protected RecMoney1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : 
			base(info, context)
		{
			// After deserialization, the cached column fields are bound by name only when
			// serialization optimization is None. Under any other setting this constructor leaves
			// them untouched.
			if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None)
			{
				// Column lookup is by name. A column missing from the deserialized table leaves
				// its field null rather than throwing, and the matching row accessor then fails on
				// use.
				InitMembers();
			}
		}

		/// <summary>Returns the filled out IEntityFields2 object for this typed view.</summary>
		/// <returns>Fields object</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}


		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Supplied by the dataadapter</param>
		/// <returns></returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder)
		{
			// A data adapter calls this during Fill for every row it adds. Returning a
			// RecMoney1Row makes each row in the table strongly typed.
			return new RecMoney1Row(rowBuilder);
		}


		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary> 
		private static void SetupCustomPropertyHashtables()
		{
			// Type-level custom properties start empty, and nothing in this class adds to them.
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();

			System.Collections.Hashtable fieldHashtable;
			fieldHashtable = new System.Collections.Hashtable();
			// Each key must match a column name given in InitClass, including trailing underscores
			// such as FkUnitId_ and GroupId_. Each field receives its own empty table, so entries
			// added for one field do not appear under another. Adding a name twice throws
			// ArgumentException.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("FkUnitId_", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("RecDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PayerId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ResidNo", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("IsCancel", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("AccountId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("PayKind", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ReferenceId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("OldCredit", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("NewCredit", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ExtraPaid", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("OnlineOrderId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ChequeId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("RemainingDuesAmount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("RealReceivedDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("ManualPaymentId", fieldHashtable);
		}
        /// <summary>
        /// Column creation order sets the ordinal of each column, from 0 for Id to 23 for
        /// ManualPaymentId. Reordering these calls changes positional access to row values.
        /// </summary>
        protected override void InitClass()
        {
            // The table name matches the name passed to the base constructor, and the fields
            // factory looks the view up as RecMoney1TypedView.
            TableName = "RecMoney1";
            // Each column is created with a CLR type, and the row properties cast stored values to
            // these same types. Changing one here without changing the matching row property makes
            // that property throw InvalidCastException on read.
            _columnId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
            _columnFkUnitId_ = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("FkUnitId_", @"FkUnitId_", typeof(System.String), base.Columns);
            // RecDate, RealReceivedDate, InsertDate and UpdateDate are typed as String. Date
            // handling is therefore left to callers, and ordering on these columns is textual.
            _columnRecDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("RecDate", @"RecDate", typeof(System.String), base.Columns);
            _columnAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), base.Columns);
            _columnPayerId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PayerId", @"PayerId", typeof(System.Int32), base.Columns);
            _columnComment = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns);
            _columnResidNo = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ResidNo", @"ResidNo", typeof(System.Int32), base.Columns);
            // IsCancel is Boolean but can still hold DBNull, so there are three states: true,
            // false and NULL.
            _columnIsCancel = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("IsCancel", @"IsCancel", typeof(System.Boolean), base.Columns);
            _columnGroupId_ = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("GroupId_", @"GroupId_", typeof(System.Int32), base.Columns);
            _columnAccountId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("AccountId", @"AccountId", typeof(System.Int32), base.Columns);
            _columnPayKind = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("PayKind", @"PayKind", typeof(System.String), base.Columns);
            _columnReferenceId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ReferenceId", @"ReferenceId", typeof(System.String), base.Columns);
            _columnOldCredit = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("OldCredit", @"OldCredit", typeof(System.Double), base.Columns);
            _columnNewCredit = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("NewCredit", @"NewCredit", typeof(System.Double), base.Columns);
            _columnExtraPaid = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ExtraPaid", @"ExtraPaid", typeof(System.Double), base.Columns);
            _columnOnlineOrderId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("OnlineOrderId", @"OnlineOrderId", typeof(System.Int32), base.Columns);
            _columnChequeId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ChequeId", @"ChequeId", typeof(System.Int32), base.Columns);
            _columnRemainingDuesAmount = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("RemainingDuesAmount", @"RemainingDuesAmount", typeof(System.Double), base.Columns);
            _columnRealReceivedDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("RealReceivedDate", @"RealReceivedDate", typeof(System.String), base.Columns);
            _columnInsertDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
            _columnInsertPersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
            _columnUpdateDate = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
            _columnUpdatePersonId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
            _columnManualPaymentId = SD.LLBLGen.Pro.ORMSupportClasses.GeneralUtils.CreateTypedDataTableColumn("ManualPaymentId", @"ManualPaymentId", typeof(System.Int32), base.Columns);
			// The fields object is built only after every column exists, so GetFieldsInfo never
			// sees a half-built view once construction ends.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecMoney1TypedView);
            // The hook runs last so that any extension code can rely on all 24 columns and _fields
            // being set.
            OnInitialized();
		}
		
		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// The names here must match those used in InitClass exactly, or the lookup returns
			// null and the field stays unbound.
			_columnId = base.Columns["Id"];
			_columnFkUnitId_ = base.Columns["FkUnitId_"];
			_columnRecDate = base.Columns["RecDate"];
			_columnAmount = base.Columns["Amount"];
			_columnPayerId = base.Columns["PayerId"];
			_columnComment = base.Columns["Comment"];
			_columnResidNo = base.Columns["ResidNo"];
			_columnIsCancel = base.Columns["IsCancel"];
			_columnGroupId_ = base.Columns["GroupId_"];
			_columnAccountId = base.Columns["AccountId"];
			_columnPayKind = base.Columns["PayKind"];
			_columnReferenceId = base.Columns["ReferenceId"];
			_columnOldCredit = base.Columns["OldCredit"];
			_columnNewCredit = base.Columns["NewCredit"];
			_columnExtraPaid = base.Columns["ExtraPaid"];
			_columnOnlineOrderId = base.Columns["OnlineOrderId"];
			_columnChequeId = base.Columns["ChequeId"];
			_columnRemainingDuesAmount = base.Columns["RemainingDuesAmount"];
			_columnRealReceivedDate = base.Columns["RealReceivedDate"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_columnManualPaymentId = base.Columns["ManualPaymentId"];
			// The fields object is recreated here rather than copied from the source table. A
			// clone or a deserialized copy therefore has its own instance.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecMoney1TypedView);
		}
		
		/// <summary>Makes a clone of this datatable, cloning as well the structure, relations and constraints.</summary>
		/// <returns>A clone of this instance.</returns>
		public override System.Data.DataTable Clone() 
		{
			// base.Clone copies the structure into a new instance from CreateInstance. The cached
			// _column fields and _fields are then rebound by InitMembers. Without that step, typed
			// rows on the clone would be left using column references that do not come from the
			// clone's own Columns collection.
			RecMoney1TypedView cloneToReturn = ((RecMoney1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
		
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>A new instance of a DataTable object.</returns>
		protected override System.Data.DataTable CreateInstance()
		{
			// This must return this exact type. The cast in Clone and the one in the row
			// constructor both depend on it, and a base DataTable here would make them throw.
			return new RecMoney1TypedView();
		}
		
		/// <summary>Gets a hashtable with the custom properties of this typed view type.</summary>
		public static System.Collections.Hashtable CustomProperties {get { return _customProperties;}}

		/// <summary>Gets a hashtable with the custom properties of this typed view type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{ 
			// The instance accessor forwards to the static table, so it is the same object for
			// every instance.
			get { return CustomProperties;}
		}
		
		/// <summary>Gets a hashtable with the custom properties of the fields of this typed view type.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		
		/// <summary>Gets a hashtable with the custom properties of the fields of this typed view type.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{ 
			get { return FieldsCustomProperties;}
		}


		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal System.Data.DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field FkUnitId_</summary>
		internal System.Data.DataColumn FkUnitId_Column { get { return _columnFkUnitId_; } }
		/// <summary>Returns the column object belonging to the TypedView field RecDate</summary>
		internal System.Data.DataColumn RecDateColumn { get { return _columnRecDate; } }
		/// <summary>Returns the column object belonging to the TypedView field Amount</summary>
		internal System.Data.DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field PayerId</summary>
		internal System.Data.DataColumn PayerIdColumn { get { return _columnPayerId; } }
		/// <summary>Returns the column object belonging to the TypedView field Comment</summary>
		internal System.Data.DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Returns the column object belonging to the TypedView field ResidNo</summary>
		internal System.Data.DataColumn ResidNoColumn { get { return _columnResidNo; } }
		/// <summary>Returns the column object belonging to the TypedView field IsCancel</summary>
		internal System.Data.DataColumn IsCancelColumn { get { return _columnIsCancel; } }
		/// <summary>Returns the column object belonging to the TypedView field GroupId_</summary>
		internal System.Data.DataColumn GroupId_Column { get { return _columnGroupId_; } }
		/// <summary>Returns the column object belonging to the TypedView field AccountId</summary>
		internal System.Data.DataColumn AccountIdColumn { get { return _columnAccountId; } }
		/// <summary>Returns the column object belonging to the TypedView field PayKind</summary>
		internal System.Data.DataColumn PayKindColumn { get { return _columnPayKind; } }
		/// <summary>Returns the column object belonging to the TypedView field ReferenceId</summary>
		internal System.Data.DataColumn ReferenceIdColumn { get { return _columnReferenceId; } }
		/// <summary>Returns the column object belonging to the TypedView field OldCredit</summary>
		internal System.Data.DataColumn OldCreditColumn { get { return _columnOldCredit; } }
		/// <summary>Returns the column object belonging to the TypedView field NewCredit</summary>
		internal System.Data.DataColumn NewCreditColumn { get { return _columnNewCredit; } }
		/// <summary>Returns the column object belonging to the TypedView field ExtraPaid</summary>
		internal System.Data.DataColumn ExtraPaidColumn { get { return _columnExtraPaid; } }
		/// <summary>Returns the column object belonging to the TypedView field OnlineOrderId</summary>
		internal System.Data.DataColumn OnlineOrderIdColumn { get { return _columnOnlineOrderId; } }
		/// <summary>Returns the column object belonging to the TypedView field ChequeId</summary>
		internal System.Data.DataColumn ChequeIdColumn { get { return _columnChequeId; } }
		/// <summary>Returns the column object belonging to the TypedView field RemainingDuesAmount</summary>
		internal System.Data.DataColumn RemainingDuesAmountColumn { get { return _columnRemainingDuesAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field RealReceivedDate</summary>
		internal System.Data.DataColumn RealReceivedDateColumn { get { return _columnRealReceivedDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal System.Data.DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal System.Data.DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal System.Data.DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal System.Data.DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field ManualPaymentId</summary>
		internal System.Data.DataColumn ManualPaymentIdColumn { get { return _columnManualPaymentId; } }

		/// <summary>
		/// This explicit ITypedView2 member does not call itself. Inside the class, this.Count
		/// binds to the Count inherited from the base type, because an explicit interface member
		/// can only be reached through the interface.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			get
			{
				return this.Count;
			}
		}
	}
}
