namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.Data;
	using System.ComponentModel;
	using System.ComponentModel.Design;
	using System.Runtime.Serialization;
	using System.Collections;
	
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess.EntityClasses;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.RelationClasses;



	/// <summary>Typed datatable for the view 'CreditLock1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
	public class CreditLock1TypedView : TypedViewBase<CreditLock1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnPersonId;
		private DataColumn _columnGroupId_;
		private DataColumn _columnUnitId_;
		private DataColumn _columnPersonUnitId;
		private DataColumn _columnLockType;
		private DataColumn _columnAmount;
		private DataColumn _columnLockDate;
		private DataColumn _columnUnlockDate;
		private DataColumn _columnUnlockReason;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Per-instance field metadata, rebuilt from the factory in both init paths. It is never
		/// read from the serialized stream.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// These two tables are static, so every instance of this view shares them. A change made
		/// through one instance is seen by all the others.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Equals the number of column fields declared above and the number of keys added in
		/// SetupCustomPropertyHashtables. All three must change together when a field is added or
		/// removed.
		/// </summary>
		private const int AmountOfFields = 15;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this typed view class is created.</summary>
		static CreditLock1TypedView()
		{
			// Runs once per AppDomain, before any instance or static member is used. The static
			// property getters therefore never return null.
			SetupCustomPropertyHashtables();
		}


		/// <summary> CTor</summary>
		public CreditLock1TypedView() : base("CreditLock1")
		{
			// The columns must exist before any row is built, because the row constructor casts
			// Table to this type and the accessors read the column fields.
			InitClass();
		}

		/// <summary> Protected CTor, for (de)serialization</summary>
		protected CreditLock1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// When the serialization optimization is None, the base constructor has restored the
			// columns but not the private column fields. Those fields are bound here by name.
			// Under any other optimization setting this constructor leaves them unset, and the row
			// accessors depend on the owned-data path to fill them.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Returns the filled in fields info object. This method can be used to request all mapped field information required for example to create an SDT.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		/// <summary>Creates a new, empty row object and returns it</summary>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// The base table calls this for every new row, so each row in the table is a
			// CreditLock1Row. That is what allows the row constructor to cast its Table without a
			// check.
			return new CreditLock1Row(rowBuilder);
		}
		
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			// Each field gets its own empty Hashtable, so custom properties added to one field do
			// not appear on another. The keys must match the column names used in InitClass.
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("LockType", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("LockDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnlockDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnlockReason", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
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
			// Each column is created with an explicit CLR type. Assigning a value of another type
			// through the indexer is converted or rejected by DataColumn. The date columns are
			// typed as String, so no date parsing happens at this layer.
			TableName = "CreditLock1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", @"PersonId", typeof(System.Int32), base.Columns);
			_columnGroupId_ = GeneralUtils.CreateTypedDataTableColumn("GroupId_", @"GroupId_", typeof(System.Int32), base.Columns);
			_columnUnitId_ = GeneralUtils.CreateTypedDataTableColumn("UnitId_", @"UnitId_", typeof(System.String), base.Columns);
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), base.Columns);
			_columnLockType = GeneralUtils.CreateTypedDataTableColumn("LockType", @"LockType", typeof(System.Byte), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), base.Columns);
			_columnLockDate = GeneralUtils.CreateTypedDataTableColumn("LockDate", @"LockDate", typeof(System.String), base.Columns);
			_columnUnlockDate = GeneralUtils.CreateTypedDataTableColumn("UnlockDate", @"UnlockDate", typeof(System.String), base.Columns);
			_columnUnlockReason = GeneralUtils.CreateTypedDataTableColumn("UnlockReason", @"UnlockReason", typeof(System.String), base.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", @"UnitIdnew", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// Fields are taken from the factory for this view's enum value. A mismatched enum
			// value here would give field info for a different view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CreditLock1TypedView);
			// Runs only after every column and the fields object are set, so handlers can use
			// them.
			OnInitialized();
		}

		/// <summary>Initializes the member datamembers of this class</summary>
		private void InitMembers()
		{
			// Columns["name"] returns null when a name is missing, so a renamed column would leave
			// its field null. The failure would show up later, when a row accessor first uses that
			// column.
			_columnId = base.Columns["Id"];
			_columnPersonId = base.Columns["PersonId"];
			_columnGroupId_ = base.Columns["GroupId_"];
			_columnUnitId_ = base.Columns["UnitId_"];
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			_columnLockType = base.Columns["LockType"];
			_columnAmount = base.Columns["Amount"];
			_columnLockDate = base.Columns["LockDate"];
			_columnUnlockDate = base.Columns["UnlockDate"];
			_columnUnlockReason = base.Columns["UnlockReason"];
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.CreditLock1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema into a new instance but not these private fields.
			// Without InitMembers, every column field on the clone would be null or would belong
			// to another table.
			CreditLock1TypedView cloneToReturn = (CreditLock1TypedView)base.Clone();
			cloneToReturn.InitMembers(); 
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable.Clone and related copies go through this method. Returning the derived
			// type keeps the cast in Clone valid.
			return new CreditLock1TypedView();
		}

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per type of this typed view, which is shared among all instances of this typed view type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Gets the custom properties hashtable per type of this typed view, which is shared among all instances of this typed view type.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return CustomProperties;}}

		/// <summary>Gets the fields hashtable per type and per field of custom properties. Is shared among all instances of this typed view type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Gets the fields hashtable per type and per field of custom properties. Is shared among all instances of this typed view type.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the typed view field Id</summary>
		internal DataColumn IdColumn {  get { return _columnId;}}
		/// <summary>Returns the column object belonging to the typed view field PersonId</summary>
		internal DataColumn PersonIdColumn {  get { return _columnPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field GroupId_</summary>
		internal DataColumn GroupId_Column {  get { return _columnGroupId_;}}
		/// <summary>Returns the column object belonging to the typed view field UnitId_</summary>
		internal DataColumn UnitId_Column {  get { return _columnUnitId_;}}
		/// <summary>Returns the column object belonging to the typed view field PersonUnitId</summary>
		internal DataColumn PersonUnitIdColumn {  get { return _columnPersonUnitId;}}
		/// <summary>Returns the column object belonging to the typed view field LockType</summary>
		internal DataColumn LockTypeColumn {  get { return _columnLockType;}}
		/// <summary>Returns the column object belonging to the typed view field Amount</summary>
		internal DataColumn AmountColumn {  get { return _columnAmount;}}
		/// <summary>Returns the column object belonging to the typed view field LockDate</summary>
		internal DataColumn LockDateColumn {  get { return _columnLockDate;}}
		/// <summary>Returns the column object belonging to the typed view field UnlockDate</summary>
		internal DataColumn UnlockDateColumn {  get { return _columnUnlockDate;}}
		/// <summary>Returns the column object belonging to the typed view field UnlockReason</summary>
		internal DataColumn UnlockReasonColumn {  get { return _columnUnlockReason;}}
		/// <summary>Returns the column object belonging to the typed view field UnitIdnew</summary>
		internal DataColumn UnitIdnewColumn {  get { return _columnUnitIdnew;}}
		/// <summary>Returns the column object belonging to the typed view field InsertDate</summary>
		internal DataColumn InsertDateColumn {  get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the typed view field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn {  get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the typed view field UpdateDate</summary>
		internal DataColumn UpdateDateColumn {  get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn {  get { return _columnUpdatePersonId;}}
		/// <summary>
		/// Explicit implementation that forwards to the base row count, so code using the
		/// ITypedView2 interface sees the same count as the table.
		/// </summary>
		int ITypedView2.Count 
		{
			get {return base.Count;}
		}
		#endregion
	}
	

	/// <summary>Typed datarow for the typed datatable CreditLock1TypedView</summary>
	public class CreditLock1Row : DataRow
	{
		/// <summary>
		/// Cached at construction so the accessors can reach the owning table's column objects. The
		/// row is bound to the table that built it.
		/// </summary>
		private CreditLock1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal CreditLock1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast holds because only NewRowFromBuilder on this table type creates these rows.
			_parent = (CreditLock1TypedView)this.Table;
		}


		#region Class Property Declarations
		/// <summary>Gets / sets value of the 'Id' field. <br/><br/></summary>
		public System.Int32 Id
		{
			// A DBNull Id reads as 0, the Int32 default, so a null and a real 0 look the same
			// here. Call IsIdNull when the two must be told apart. The same applies to every
			// value-type property below.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];}
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'Id' is DBNull.Value, otherwise false</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn);	}
		/// <summary> Sets the value in the field 'Id' to DBNull.Value</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'PersonId' field. <br/><br/></summary>
		public System.Int32 PersonId
		{
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn];}
			set { this[_parent.PersonIdColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'PersonId' is DBNull.Value, otherwise false</summary>
		public bool IsPersonIdNull() { return IsNull(_parent.PersonIdColumn);	}
		/// <summary> Sets the value in the field 'PersonId' to DBNull.Value</summary>
		public void SetPersonIdNull() { this[_parent.PersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'GroupId_' field. <br/><br/></summary>
		public System.Int32 GroupId_
		{
			get { return IsGroupId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupId_Column];}
			set { this[_parent.GroupId_Column] = value; }
		}
		/// <summary> Returns true if the value in the field 'GroupId_' is DBNull.Value, otherwise false</summary>
		public bool IsGroupId_Null() { return IsNull(_parent.GroupId_Column);	}
		/// <summary> Sets the value in the field 'GroupId_' to DBNull.Value</summary>
		public void SetGroupId_Null() { this[_parent.GroupId_Column] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UnitId_' field. <br/><br/></summary>
		public System.String UnitId_
		{
			// For String properties the default is null, so a DBNull value reads as a null
			// reference rather than an empty string.
			get { return IsUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnitId_Column];}
			set { this[_parent.UnitId_Column] = value; }
		}
		/// <summary> Returns true if the value in the field 'UnitId_' is DBNull.Value, otherwise false</summary>
		public bool IsUnitId_Null() { return IsNull(_parent.UnitId_Column);	}
		/// <summary> Sets the value in the field 'UnitId_' to DBNull.Value</summary>
		public void SetUnitId_Null() { this[_parent.UnitId_Column] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'PersonUnitId' field. <br/><br/></summary>
		public System.Int32 PersonUnitId
		{
			get { return IsPersonUnitIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonUnitIdColumn];}
			set { this[_parent.PersonUnitIdColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'PersonUnitId' is DBNull.Value, otherwise false</summary>
		public bool IsPersonUnitIdNull() { return IsNull(_parent.PersonUnitIdColumn);	}
		/// <summary> Sets the value in the field 'PersonUnitId' to DBNull.Value</summary>
		public void SetPersonUnitIdNull() { this[_parent.PersonUnitIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'LockType' field. <br/><br/></summary>
		public System.Byte LockType
		{
			// A DBNull LockType reads as 0 and Amount reads as 0.0, so check IsLockTypeNull or
			// IsAmountNull before treating 0 as a stored value.
			get { return IsLockTypeNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.LockTypeColumn];}
			set { this[_parent.LockTypeColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'LockType' is DBNull.Value, otherwise false</summary>
		public bool IsLockTypeNull() { return IsNull(_parent.LockTypeColumn);	}
		/// <summary> Sets the value in the field 'LockType' to DBNull.Value</summary>
		public void SetLockTypeNull() { this[_parent.LockTypeColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'Amount' field. <br/><br/></summary>
		public System.Double Amount
		{
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn];}
			// Setting a property stores the value in the column. Assigning DBNull is done only
			// through SetAmountNull.
			set { this[_parent.AmountColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'Amount' is DBNull.Value, otherwise false</summary>
		public bool IsAmountNull() { return IsNull(_parent.AmountColumn);	}
		/// <summary> Sets the value in the field 'Amount' to DBNull.Value</summary>
		public void SetAmountNull() { this[_parent.AmountColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'LockDate' field. <br/><br/></summary>
		public System.String LockDate
		{
			get { return IsLockDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.LockDateColumn];}
			set { this[_parent.LockDateColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'LockDate' is DBNull.Value, otherwise false</summary>
		public bool IsLockDateNull() { return IsNull(_parent.LockDateColumn);	}
		/// <summary> Sets the value in the field 'LockDate' to DBNull.Value</summary>
		public void SetLockDateNull() { this[_parent.LockDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UnlockDate' field. <br/><br/></summary>
		public System.String UnlockDate
		{
			get { return IsUnlockDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnlockDateColumn];}
			set { this[_parent.UnlockDateColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'UnlockDate' is DBNull.Value, otherwise false</summary>
		public bool IsUnlockDateNull() { return IsNull(_parent.UnlockDateColumn);	}
		/// <summary> Sets the value in the field 'UnlockDate' to DBNull.Value</summary>
		public void SetUnlockDateNull() { this[_parent.UnlockDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UnlockReason' field. <br/><br/></summary>
		public System.String UnlockReason
		{
			get { return IsUnlockReasonNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnlockReasonColumn];}
			set { this[_parent.UnlockReasonColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'UnlockReason' is DBNull.Value, otherwise false</summary>
		public bool IsUnlockReasonNull() { return IsNull(_parent.UnlockReasonColumn);	}
		/// <summary> Sets the value in the field 'UnlockReason' to DBNull.Value</summary>
		public void SetUnlockReasonNull() { this[_parent.UnlockReasonColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UnitIdnew' field. <br/><br/></summary>
		public System.Int32 UnitIdnew
		{
			get { return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn];}
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'UnitIdnew' is DBNull.Value, otherwise false</summary>
		public bool IsUnitIdnewNull() { return IsNull(_parent.UnitIdnewColumn);	}
		/// <summary> Sets the value in the field 'UnitIdnew' to DBNull.Value</summary>
		public void SetUnitIdnewNull() { this[_parent.UnitIdnewColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'InsertDate' field. <br/><br/></summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'InsertDate' is DBNull.Value, otherwise false</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn);	}
		/// <summary> Sets the value in the field 'InsertDate' to DBNull.Value</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'InsertPersonId' field. <br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'InsertPersonId' is DBNull.Value, otherwise false</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn);	}
		/// <summary> Sets the value in the field 'InsertPersonId' to DBNull.Value</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UpdateDate' field. <br/><br/></summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'UpdateDate' is DBNull.Value, otherwise false</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn);	}
		/// <summary> Sets the value in the field 'UpdateDate' to DBNull.Value</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets / sets value of the 'UpdatePersonId' field. <br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary> Returns true if the value in the field 'UpdatePersonId' is DBNull.Value, otherwise false</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn);	}
		/// <summary> Sets the value in the field 'UpdatePersonId' to DBNull.Value</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
