namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System.Collections;
	using Zenrerix.DALAccess.FactoryClasses;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using System;
	using System.Data;
	using System.Runtime.Serialization;
	using System.ComponentModel;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Typed datatable for the view 'Smslog1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class Smslog1TypedView : TypedViewBase<Smslog1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnMobile;
		private DataColumn _columnUserId;
		private DataColumn _columnCreateDateTime;
		private DataColumn _columnSentDateTime;
		private DataColumn _columnBody;
		private DataColumn _columnStatus;
		private DataColumn _columnErrorText;
		private DataColumn _columnAttemptCount;
		private DataColumn _columnSmsKey;

		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass, ten here.
		/// </summary>
		private const int AmountOfFields = 10;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
		static Smslog1TypedView()
		{
			// Runs once per type, so both hashtables are shared by all instances and exist before
			// any instance property returns them.
			SetupCustomPropertyHashtables();
		}
		

		/// <summary>CTor</summary>
		public Smslog1TypedView() : base("Smslog1")
		{
			// Builds the ten columns and the fields metadata; row accessors depend on the column
			// fields set there.
			InitClass();
		}


		/// <summary> CTor</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected Smslog1TypedView(SerializationInfo info, StreamingContext context) : base(info, context) 
		{
			// With optimized serialization the column fields stay unset here; this constructor
			// only rebinds them by name when no optimization is active.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Rebinds the cached DataColumn fields to the columns restored by the base
				// deserializer; without this every typed row accessor would read through null
				// columns.
				InitMembers();
			}
		}

		/// <summary>Gets the IEntityFields2 object of this typed list which represents the fields in this typed view. This can be used for metadata based processing / info.</summary>
		/// <returns>IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}


		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">the rowbuilder object to use for creating the row</param>
		/// <returns>the new typed datarow</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			return new Smslog1Row(rowBuilder);
		}



		/// <summary>Initializes the hashtables for the typed views.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty hashtable; keys must match the column names created in
			// InitClass.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Mobile", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UserId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CreateDateTime", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SentDateTime", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Body", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Status", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ErrorText", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AttemptCount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SmsKey", fieldHashtable);
		}
		

		/// <summary>Initializes this class which represents the typed datatable</summary>
		protected override void InitClass()
		{
			// Column order and names here must match the view's result set and the names
			// InitMembers looks up; renaming one here without the other leaves a null column field
			// after a clone or deserialization.
			TableName = "Smslog1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnMobile = GeneralUtils.CreateTypedDataTableColumn("Mobile", @"Mobile", typeof(System.String), base.Columns);
			_columnUserId = GeneralUtils.CreateTypedDataTableColumn("UserId", @"UserId", typeof(System.Int32), base.Columns);
			_columnCreateDateTime = GeneralUtils.CreateTypedDataTableColumn("CreateDateTime", @"CreateDateTime", typeof(System.String), base.Columns);
			_columnSentDateTime = GeneralUtils.CreateTypedDataTableColumn("SentDateTime", @"SentDateTime", typeof(System.String), base.Columns);
			_columnBody = GeneralUtils.CreateTypedDataTableColumn("Body", @"Body", typeof(System.String), base.Columns);
			_columnStatus = GeneralUtils.CreateTypedDataTableColumn("Status", @"Status", typeof(System.Int32), base.Columns);
			_columnErrorText = GeneralUtils.CreateTypedDataTableColumn("ErrorText", @"ErrorText", typeof(System.String), base.Columns);
			_columnAttemptCount = GeneralUtils.CreateTypedDataTableColumn("AttemptCount", @"AttemptCount", typeof(System.Int32), base.Columns);
			_columnSmsKey = GeneralUtils.CreateTypedDataTableColumn("SmsKey", @"SmsKey", typeof(System.String), base.Columns);
			// The fields object is built separately from the DataColumns and is what GetFieldsInfo
			// returns for metadata lookups.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Smslog1TypedView);
			// Called last so handlers see the table with every column and the fields object in
			// place.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Lookup by name returns null if a column is missing, and the matching row property
			// would then fail on use.
			_columnId = base.Columns["Id"];
			_columnMobile = base.Columns["Mobile"];
			_columnUserId = base.Columns["UserId"];
			_columnCreateDateTime = base.Columns["CreateDateTime"];
			_columnSentDateTime = base.Columns["SentDateTime"];
			_columnBody = base.Columns["Body"];
			_columnStatus = base.Columns["Status"];
			_columnErrorText = base.Columns["ErrorText"];
			_columnAttemptCount = base.Columns["AttemptCount"];
			_columnSmsKey = base.Columns["SmsKey"];

			// Recreated rather than copied, so a clone or deserialized table gets its own fields
			// object.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Smslog1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			Smslog1TypedView cloneToReturn = ((Smslog1TypedView)(base.Clone()));
			// DataTable.Clone copies the schema but not this class's private column fields, so the
			// clone must look its columns up by name again before any Smslog1Row on it is used.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// The base class calls this when it needs a new table of the same schema, so it must
			// return this type and not a plain DataTable.
			return new Smslog1TypedView();
		}
		

		/// <summary>Gets the customproperties for this typed list type</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties; }
		}

		/// <summary>Gets the customproperties for this typed list instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return Smslog1TypedView.CustomProperties; }
		}

		/// <summary>Gets the custom properties hashtable per field for this this typed list type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties; }
		}

		/// <summary>Gets the custom properties hashtable per field for this this typed list instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return Smslog1TypedView.FieldsCustomProperties; }
		}

		/// <summary>Returns the column object belonging to the Typed View column Id</summary>
		internal DataColumn IdColumn
		{
			get { return _columnId; }
		}

		/// <summary>Returns the column object belonging to the Typed View column Mobile</summary>
		internal DataColumn MobileColumn
		{
			get { return _columnMobile; }
		}

		/// <summary>Returns the column object belonging to the Typed View column UserId</summary>
		internal DataColumn UserIdColumn
		{
			get { return _columnUserId; }
		}

		/// <summary>Returns the column object belonging to the Typed View column CreateDateTime</summary>
		internal DataColumn CreateDateTimeColumn
		{
			get { return _columnCreateDateTime; }
		}

		/// <summary>Returns the column object belonging to the Typed View column SentDateTime</summary>
		internal DataColumn SentDateTimeColumn
		{
			get { return _columnSentDateTime; }
		}

		/// <summary>Returns the column object belonging to the Typed View column Body</summary>
		internal DataColumn BodyColumn
		{
			get { return _columnBody; }
		}

		/// <summary>Returns the column object belonging to the Typed View column Status</summary>
		internal DataColumn StatusColumn
		{
			get { return _columnStatus; }
		}

		/// <summary>Returns the column object belonging to the Typed View column ErrorText</summary>
		internal DataColumn ErrorTextColumn
		{
			get { return _columnErrorText; }
		}

		/// <summary>Returns the column object belonging to the Typed View column AttemptCount</summary>
		internal DataColumn AttemptCountColumn
		{
			get { return _columnAttemptCount; }
		}

		/// <summary>Returns the column object belonging to the Typed View column SmsKey</summary>
		internal DataColumn SmsKeyColumn
		{
			get { return _columnSmsKey; }
		}
		
		#region Custom Typed View Code
        /// <summary>Gets the amount of rows in this typed view, not taking into account any filter I/O</summary>
        /// <remarks>See also DataTable.Count()</remarks>
		int ITypedView2.Count 
		{
		    // Explicit so ITypedView2 callers get the row count from the base table; filtering is
		    // not applied.
		    get { return base.Count; }
		}

		#endregion
	}
	
	/// <summary>Typed datarow for the typed datatable 'Smslog1'</summary>
	public class Smslog1Row : System.Data.DataRow
	{
		private Smslog1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Smslog1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Rows only ever live in a Smslog1TypedView, so the cast holds; the parent is cached
			// so each property can reach its DataColumn without recasting the table.
			_parent = ((Smslog1TypedView)(this.Table));
		}
		

		#region Class Property Declarations
		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field Id<br/><br/></summary>
		public System.Int32 Id
		{
			// A database NULL reads as the Int32 default instead of throwing on the cast, so a
			// NULL Id and a stored 0 look the same; call IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field Id is NULL, false otherwise.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field Id to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field Mobile<br/><br/></summary>
		public System.String Mobile
		{
			// A NULL Mobile reads as the String default rather than DBNull; check IsMobileNull
			// when NULL must be told apart from a stored value.
			get { return IsMobileNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.MobileColumn]; }
			set { this[_parent.MobileColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field Mobile is NULL, false otherwise.</summary>
		public bool IsMobileNull() { return IsNull(_parent.MobileColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field Mobile to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetMobileNull() { this[_parent.MobileColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field UserId<br/><br/></summary>
		public System.Int32 UserId
		{
			// As with Id, a NULL UserId reads as the Int32 default, indistinguishable from a
			// stored 0 without IsUserIdNull.
			get { return IsUserIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UserIdColumn]; }
			set { this[_parent.UserIdColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field UserId is NULL, false otherwise.</summary>
		public bool IsUserIdNull() { return IsNull(_parent.UserIdColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field UserId to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetUserIdNull() { this[_parent.UserIdColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field CreateDateTime<br/><br/></summary>
		public System.String CreateDateTime
		{
			// CreateDateTime is a String column, not a DateTime, so callers must parse it
			// themselves; NULL reads as the String default.
			get { return IsCreateDateTimeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CreateDateTimeColumn]; }
			set { this[_parent.CreateDateTimeColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field CreateDateTime is NULL, false otherwise.</summary>
		public bool IsCreateDateTimeNull() { return IsNull(_parent.CreateDateTimeColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field CreateDateTime to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetCreateDateTimeNull() { this[_parent.CreateDateTimeColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field SentDateTime<br/><br/></summary>
		public System.String SentDateTime
		{
			// SentDateTime is also held as a String; a NULL, e.g. for a message not yet sent,
			// reads as the String default, so use IsSentDateTimeNull to detect it.
			get { return IsSentDateTimeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SentDateTimeColumn]; }
			set { this[_parent.SentDateTimeColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field SentDateTime is NULL, false otherwise.</summary>
		public bool IsSentDateTimeNull() { return IsNull(_parent.SentDateTimeColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field SentDateTime to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetSentDateTimeNull() { this[_parent.SentDateTimeColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field Body<br/><br/></summary>
		public System.String Body
		{
			get { return IsBodyNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.BodyColumn]; }
			set { this[_parent.BodyColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field Body is NULL, false otherwise.</summary>
		public bool IsBodyNull() { return IsNull(_parent.BodyColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field Body to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetBodyNull() { this[_parent.BodyColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field Status<br/><br/></summary>
		public System.Int32 Status
		{
			// A NULL Status reads as the Int32 default, so it cannot be told from a stored 0
			// without IsStatusNull.
			get { return IsStatusNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.StatusColumn]; }
			set { this[_parent.StatusColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field Status is NULL, false otherwise.</summary>
		public bool IsStatusNull() { return IsNull(_parent.StatusColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field Status to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetStatusNull() { this[_parent.StatusColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field ErrorText<br/><br/></summary>
		public System.String ErrorText
		{
			get { return IsErrorTextNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ErrorTextColumn]; }
			set { this[_parent.ErrorTextColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field ErrorText is NULL, false otherwise.</summary>
		public bool IsErrorTextNull() { return IsNull(_parent.ErrorTextColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field ErrorText to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetErrorTextNull() { this[_parent.ErrorTextColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field AttemptCount<br/><br/></summary>
		public System.Int32 AttemptCount
		{
			// A NULL AttemptCount reads as the Int32 default, the same as a stored count of 0.
			get { return IsAttemptCountNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AttemptCountColumn]; }
			set { this[_parent.AttemptCountColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field AttemptCount is NULL, false otherwise.</summary>
		public bool IsAttemptCountNull() { return IsNull(_parent.AttemptCountColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field AttemptCount to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetAttemptCountNull() { this[_parent.AttemptCountColumn] = System.Convert.DBNull; }

		/// <summary> Gets / sets the value of the Typed Datatable's Typed DataRow's field SmsKey<br/><br/></summary>
		public System.String SmsKey
		{
			get { return IsSmsKeyNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SmsKeyColumn]; }
			set { this[_parent.SmsKeyColumn] = value; }
		}

		/// <summary>Returns true if the Typed DataTable's Typed DataRow's field SmsKey is NULL, false otherwise.</summary>
		public bool IsSmsKeyNull() { return IsNull(_parent.SmsKeyColumn); }

		/// <summary>Sets the value of the Typed DataTable's Typed DataRow's field SmsKey to DbNull.Value. Internal method used by the framework, shouldn't be used by upper layers.</summary>
		public void SetSmsKeyNull() { this[_parent.SmsKeyColumn] = System.Convert.DBNull; }
		#endregion
	}
}
