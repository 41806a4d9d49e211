using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.CompilerServices;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;




namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view class for the typed view 'UnitAssetChargeDetail1'.<br/><br/>
	/// </summary>
	[Serializable()]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class UnitAssetChargeDetail1TypedView : TypedViewBase<UnitAssetChargeDetail1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// Each column field is set either by InitClass or by InitMembers. Row accessors index
		/// through them, so they must be set before any row value is read or written.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnUnitAssetTypeId;
		private DataColumn _columnUnitAmount;
		private DataColumn _columnCount;
		private DataColumn _columnTotalAmount;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnDaysNumber;
		private DataColumn _columnDuesId;
		private DataColumn _columnPersonId;
		private DataColumn _columnChargeDate;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// Static, so one set of custom-property tables is shared by every instance of this view. A
		/// change made through one instance is seen by all.
		/// </summary>
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;

		/// <summary>The custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties {get {return _customProperties;}}

		/// <summary>The custom properties for the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return UnitAssetChargeDetail1TypedView.CustomProperties;}}

		/// <summary>The custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get {return _fieldsCustomProperties;}}

		/// <summary>The custom properties for the fields of the type of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return UnitAssetChargeDetail1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Statics
		/// <summary>
		/// Equals the number of columns created in InitClass (14). Keep it in step when a column is
		/// added or removed.
		/// </summary>
		private const int AmountOfFields = 14;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static UnitAssetChargeDetail1TypedView()
		{
			// Runs once per type, before first use, so the shared hashtables exist before any
			// instance or static accessor reads them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Populates the hashtables with an empty custom property table per field.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Keys must match the column names used in InitClass and InitMembers. Hashtable.Add
			// throws on a duplicate key, which would fail the static constructor and make the type
			// unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitAssetTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Count", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TotalAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DaysNumber", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ChargeDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		#endregion
		
		/// <summary>CTor</summary>
		public UnitAssetChargeDetail1TypedView() : base("UnitAssetChargeDetail1")
		{
			// Builds the columns from scratch. The deserialization path below does not call this.
			InitClass();
		}

		/// <summary>DeSerialization CTor</summary>
		protected UnitAssetChargeDetail1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Columns come back with the deserialized table, so only the fields are rebound here,
			// and only when no serialization optimization is set. Under any other setting this
			// constructor leaves the column fields and _fields unset.
			if (SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets the fields of this typed view.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}


		/// <summary>Creates the DataRow instance this datatable will contain</summary>
		/// <param name="rowBuilder">Supplied row builder to pass on to the DataRow object</param>
		/// <returns>the created UnitAssetChargeDetail1Row typed DataRow instance.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Every row created by this table is a UnitAssetChargeDetail1Row. The row constructor
			// casts its table back to this type.
			return new UnitAssetChargeDetail1Row(rowBuilder);
		}
		
		/// <summary>Initializes the class with empty data, as when a new empty table is requested.</summary>
		protected override void InitClass()
		{
			// Column names and types here define the schema. ChargeDate, InsertDate and UpdateDate
			// are plain strings, so nothing in this layer parses or validates them as dates.
			// DaysNumber is Int16, so it holds at most 32767.
			TableName = "UnitAssetChargeDetail1";

			// Create the columns collection
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnUnitAssetTypeId = GeneralUtils.CreateTypedDataTableColumn("UnitAssetTypeId", "UnitAssetTypeId", typeof(System.Int32), base.Columns);
			_columnUnitAmount = GeneralUtils.CreateTypedDataTableColumn("UnitAmount", "UnitAmount", typeof(System.Double), base.Columns);
			_columnCount = GeneralUtils.CreateTypedDataTableColumn("Count", "Count", typeof(System.Double), base.Columns);
			_columnTotalAmount = GeneralUtils.CreateTypedDataTableColumn("TotalAmount", "TotalAmount", typeof(System.Double), base.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", "UnitIdnew", typeof(System.Int32), base.Columns);
			_columnDaysNumber = GeneralUtils.CreateTypedDataTableColumn("DaysNumber", "DaysNumber", typeof(System.Int16), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			_columnChargeDate = GeneralUtils.CreateTypedDataTableColumn("ChargeDate", "ChargeDate", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			// Field metadata comes from the factory rather than the columns, so it is not checked
			// against the column list above.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAssetChargeDetail1TypedView);
			// Called only after all columns and _fields exist, so anything hooked on
			// initialization sees a complete table.
			OnInitialized();
		}

		/// <summary>Binds the column members to the columns already present in the table.</summary>
		private void InitMembers()
		{
			// Looks the columns up by name. A name that differs from InitClass yields a null
			// field, which only fails later when a row accessor uses it.
			_columnId = base.Columns["Id"];
			_columnUnitAssetTypeId = base.Columns["UnitAssetTypeId"];
			_columnUnitAmount = base.Columns["UnitAmount"];
			_columnCount = base.Columns["Count"];
			_columnTotalAmount = base.Columns["TotalAmount"];
			_columnUnitIdnew = base.Columns["UnitIdnew"];
			_columnDaysNumber = base.Columns["DaysNumber"];
			_columnDuesId = base.Columns["DuesId"];
			_columnPersonId = base.Columns["PersonId"];
			_columnChargeDate = base.Columns["ChargeDate"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			// Rebuilt rather than copied, so every instance holds its own fields object.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAssetChargeDetail1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone does not set this class's private column fields for the new table.
			UnitAssetChargeDetail1TypedView cloneToReturn = (UnitAssetChargeDetail1TypedView)base.Clone();
			// Rebinds the clone's fields to the columns in the clone's own collection, so its rows
			// do not index through another table's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new UnitAssetChargeDetail1TypedView();
		}
		
		#region Class Property Declarations

		/// <summary>The number of rows in this typed view.</summary>
		int ITypedView2.Count
		{
			// Explicit interface member, so the row count is reached through ITypedView2 and does
			// not add a public Count member to the table.
			get { return base.Count; }
		}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field UnitAssetTypeId</summary>
		internal DataColumn UnitAssetTypeIdColumn { get { return _columnUnitAssetTypeId; } }
		/// <summary>Returns the column object belonging to the TypedView field UnitAmount</summary>
		internal DataColumn UnitAmountColumn { get { return _columnUnitAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field Count</summary>
		internal DataColumn CountColumn { get { return _columnCount; } }
		/// <summary>Returns the column object belonging to the TypedView field TotalAmount</summary>
		internal DataColumn TotalAmountColumn { get { return _columnTotalAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field UnitIdnew</summary>
		internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew; } }
		/// <summary>Returns the column object belonging to the TypedView field DaysNumber</summary>
		internal DataColumn DaysNumberColumn { get { return _columnDaysNumber; } }
		/// <summary>Returns the column object belonging to the TypedView field DuesId</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId; } }
		/// <summary>Returns the column object belonging to the TypedView field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field ChargeDate</summary>
		internal DataColumn ChargeDateColumn { get { return _columnChargeDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		#endregion
	}

	/// <summary>Strongly Typed DataRow for the typed view 'UnitAssetChargeDetail1'</summary>
	public class UnitAssetChargeDetail1Row : DataRow
	{
		#region Class Member Declarations
		/// <summary>
		/// Cached at construction. A row always reads its columns through the table that built it.
		/// </summary>
		private UnitAssetChargeDetail1TypedView _parent;
		#endregion
		
		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Fields collection required for DataRow instance</param>
		protected internal UnitAssetChargeDetail1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Throws InvalidCastException if the row builder belongs to any table other than this
			// view.
			_parent = (UnitAssetChargeDetail1TypedView)base.Table;
		}
		
		#region Class Property Declarations
		/// <summary>Gets or sets the Id value of the TypedView field 'Id'<br/><br/></summary>
		public System.Int32 Id
		{
			get 
			{
				// A database NULL reads as the type default, so NULL and a stored 0 look alike
				// here. Use IsIdNull to tell them apart.
				return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];
			}
			set 
			{ 
				// Assigning a value clears a NULL. Use SetIdNull to store NULL again.
				this[_parent.IdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Id is NULL in the database</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of field Id to NULL, marking it NULL in the database.</summary>
		public void SetIdNull()	{ this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UnitAssetTypeId value of the TypedView field 'UnitAssetTypeId'<br/><br/></summary>
		public System.Int32 UnitAssetTypeId
		{
			get 
			{
				return IsUnitAssetTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitAssetTypeIdColumn];
			}
			set 
			{ 
				this[_parent.UnitAssetTypeIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UnitAssetTypeId is NULL in the database</summary>
		public bool IsUnitAssetTypeIdNull() { return IsNull(_parent.UnitAssetTypeIdColumn); }
		/// <summary>Sets the value of field UnitAssetTypeId to NULL, marking it NULL in the database.</summary>
		public void SetUnitAssetTypeIdNull()	{ this[_parent.UnitAssetTypeIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UnitAmount value of the TypedView field 'UnitAmount'<br/><br/></summary>
		public System.Double UnitAmount
		{
			get 
			{
				// NULL reads as the double default (0.0), so a missing unit amount and a zero
				// amount are indistinguishable without IsUnitAmountNull.
				return IsUnitAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.UnitAmountColumn];
			}
			set 
			{ 
				this[_parent.UnitAmountColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UnitAmount is NULL in the database</summary>
		public bool IsUnitAmountNull() { return IsNull(_parent.UnitAmountColumn); }
		/// <summary>Sets the value of field UnitAmount to NULL, marking it NULL in the database.</summary>
		public void SetUnitAmountNull()	{ this[_parent.UnitAmountColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the Count value of the TypedView field 'Count'<br/><br/></summary>
		public System.Double Count
		{
			get 
			{
				// Count is a double, so fractional quantities such as 2.5 are kept as stored.
				return IsCountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.CountColumn];
			}
			set 
			{ 
				this[_parent.CountColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field Count is NULL in the database</summary>
		public bool IsCountNull() { return IsNull(_parent.CountColumn); }
		/// <summary>Sets the value of field Count to NULL, marking it NULL in the database.</summary>
		public void SetCountNull()	{ this[_parent.CountColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the TotalAmount value of the TypedView field 'TotalAmount'<br/><br/></summary>
		public System.Double TotalAmount
		{
			get 
			{
				// Read as stored. This row does not compute it from UnitAmount and Count. For
				// example, 12.5 and 4 do not force 50 here.
				return IsTotalAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.TotalAmountColumn];
			}
			set 
			{ 
				this[_parent.TotalAmountColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field TotalAmount is NULL in the database</summary>
		public bool IsTotalAmountNull() { return IsNull(_parent.TotalAmountColumn); }
		/// <summary>Sets the value of field TotalAmount to NULL, marking it NULL in the database.</summary>
		public void SetTotalAmountNull()	{ this[_parent.TotalAmountColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UnitIdnew value of the TypedView field 'UnitIdnew'<br/><br/></summary>
		public System.Int32 UnitIdnew
		{
			get 
			{
				return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn];
			}
			set 
			{ 
				this[_parent.UnitIdnewColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UnitIdnew is NULL in the database</summary>
		public bool IsUnitIdnewNull() { return IsNull(_parent.UnitIdnewColumn); }
		/// <summary>Sets the value of field UnitIdnew to NULL, marking it NULL in the database.</summary>
		public void SetUnitIdnewNull()	{ this[_parent.UnitIdnewColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the DaysNumber value of the TypedView field 'DaysNumber'<br/><br/></summary>
		public System.Int16 DaysNumber
		{
			get 
			{
				// The cast requires the stored value to be Int16. The column type is Int16, so the
				// DataTable converts assigned values or rejects them.
				return IsDaysNumberNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.DaysNumberColumn];
			}
			set 
			{ 
				// The value must fit in Int16 (-32768 to 32767) because the property type already
				// limits it.
				this[_parent.DaysNumberColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field DaysNumber is NULL in the database</summary>
		public bool IsDaysNumberNull() { return IsNull(_parent.DaysNumberColumn); }
		/// <summary>Sets the value of field DaysNumber to NULL, marking it NULL in the database.</summary>
		public void SetDaysNumberNull()	{ this[_parent.DaysNumberColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the DuesId value of the TypedView field 'DuesId'<br/><br/></summary>
		public System.Int32 DuesId
		{
			get 
			{
				return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn];
			}
			set 
			{ 
				this[_parent.DuesIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field DuesId is NULL in the database</summary>
		public bool IsDuesIdNull() { return IsNull(_parent.DuesIdColumn); }
		/// <summary>Sets the value of field DuesId to NULL, marking it NULL in the database.</summary>
		public void SetDuesIdNull()	{ this[_parent.DuesIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the PersonId value of the TypedView field 'PersonId'<br/><br/></summary>
		public System.Int32 PersonId
		{
			get 
			{
				return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn];
			}
			set 
			{ 
				this[_parent.PersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field PersonId is NULL in the database</summary>
		public bool IsPersonIdNull() { return IsNull(_parent.PersonIdColumn); }
		/// <summary>Sets the value of field PersonId to NULL, marking it NULL in the database.</summary>
		public void SetPersonIdNull()	{ this[_parent.PersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the ChargeDate value of the TypedView field 'ChargeDate'<br/><br/></summary>
		public System.String ChargeDate
		{
			get 
			{
				// The string is returned as stored, with no date parsing or format check. A NULL
				// returns the string type default.
				return IsChargeDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ChargeDateColumn];
			}
			set 
			{ 
				// Assigning null is treated as DBNull by DataRow, the same as SetChargeDateNull.
				this[_parent.ChargeDateColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field ChargeDate is NULL in the database</summary>
		public bool IsChargeDateNull() { return IsNull(_parent.ChargeDateColumn); }
		/// <summary>Sets the value of field ChargeDate to NULL, marking it NULL in the database.</summary>
		public void SetChargeDateNull()	{ this[_parent.ChargeDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the InsertDate value of the TypedView field 'InsertDate'<br/><br/></summary>
		public System.String InsertDate
		{
			get 
			{
				return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];
			}
			set 
			{ 
				this[_parent.InsertDateColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field InsertDate is NULL in the database</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of field InsertDate to NULL, marking it NULL in the database.</summary>
		public void SetInsertDateNull()	{ this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the InsertPersonId value of the TypedView field 'InsertPersonId'<br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			get 
			{
				return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];
			}
			set 
			{ 
				this[_parent.InsertPersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field InsertPersonId is NULL in the database</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of field InsertPersonId to NULL, marking it NULL in the database.</summary>
		public void SetInsertPersonIdNull()	{ this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UpdateDate value of the TypedView field 'UpdateDate'<br/><br/></summary>
		public System.String UpdateDate
		{
			get 
			{
				return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];
			}
			set 
			{ 
				this[_parent.UpdateDateColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UpdateDate is NULL in the database</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of field UpdateDate to NULL, marking it NULL in the database.</summary>
		public void SetUpdateDateNull()	{ this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Gets or sets the UpdatePersonId value of the TypedView field 'UpdatePersonId'<br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			get 
			{
				return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];
			}
			set 
			{ 
				this[_parent.UpdatePersonIdColumn] = value;
			}
		}
		
		/// <summary>Returns true if the value of field UpdatePersonId is NULL in the database</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of field UpdatePersonId to NULL, marking it NULL in the database.</summary>
		public void SetUpdatePersonIdNull()	{ this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		
		#endregion
	}
}
