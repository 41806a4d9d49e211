namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using System.Data;
	using System.Runtime.Serialization;
	using System.Xml.Serialization;
	using System.ComponentModel;
	using System.Collections;

	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Typed view of a C# DataTable which is not a database table, but a view of other tables, defined at runtime.</summary>
	[Serializable, ToolboxItem(true), DesignerCategory("Code"), DesignTimeVisible(true)]
	public class ReceivedCheque1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<ReceivedCheque1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		#region Class Member Declarations

		private DataColumn _columnId;
		private DataColumn _columnNumber;
		private DataColumn _columnBank;
		private DataColumn _columnBranch;
		private DataColumn _columnOwner;
		private DataColumn _columnChequeDate;
		private DataColumn _columnAmount;
		private DataColumn _columnRecAmountDate;
		private DataColumn _columnReturnBackDate;
		private DataColumn _columnRecId_;
		private DataColumn _columnIncId_;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;	
		
		/// <summary>
		/// These tables are static, so all instances of this view share them. They are filled once
		/// in the static constructor before any instance exists.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// This must equal the number of columns created in InitClass, which is 15 here: Id through
		/// UpdatePersonId.
		/// </summary>
		private const int AmountOfFields = 15;

		#endregion
		
		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this type is used.</summary>
		static ReceivedCheque1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public ReceivedCheque1TypedView():base("ReceivedCheque1")
		{
			InitClass();
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected ReceivedCheque1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In this branch the constructor leaves every column field and _fields unset, so the
			// row accessors, which read columns through _parent, find no column until something
			// else assigns them. The other branch resolves them by name from the columns restored
			// by base(info, context).
			if(SerializationHelper.Optimization == SerializationOptimization.Fast)
			{
				// v1.2 or below client, which doesn't have the optimization in serialization code. DON'T CALL InitMembers
			}
			else
			{
				// The columns already exist after the base constructor has run, so they are looked
				// up by name here rather than created again through InitClass.
				InitMembers();			// v1.3
			}
		}
				
		/// <summary>Gets the list of all EntityFields, stored in a DataTable. Mainly useful for (un)becoming.</summary>
		/// <returns></returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		/// <returns>A new ReceivedCheque1Row object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// A DataAdapter Fill builds each row through this method, so every row in the table is
			// a ReceivedCheque1Row.
			return new ReceivedCheque1Row(rowBuilder);
		}

		/// <summary>Builds the hashtables for the properties and fieldsproperties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// There is one empty property table per field, keyed by the field name. Hashtable.Add
			// throws on a duplicate key, so every name must be unique and must match the column
			// names.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Number", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Bank", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Branch", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Owner", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ChequeDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RecAmountDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReturnBackDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RecId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IncId_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class by setting up the data table schema.</summary>
		protected override void InitClass()
		{
			#region Init DataTable Schema
			// The table name is set here as well as in the base constructor call, so a table built
			// through InitClass alone also carries it.
			TableName = "ReceivedCheque1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnNumber = GeneralUtils.CreateTypedDataTableColumn("Number", "Number", typeof(System.String), base.Columns);
			_columnBank = GeneralUtils.CreateTypedDataTableColumn("Bank", "Bank", typeof(System.String), base.Columns);
			_columnBranch = GeneralUtils.CreateTypedDataTableColumn("Branch", "Branch", typeof(System.String), base.Columns);
			_columnOwner = GeneralUtils.CreateTypedDataTableColumn("Owner", "Owner", typeof(System.String), base.Columns);
			// The dates in this view are kept as strings, and nothing in this class parses or
			// checks their format.
			_columnChequeDate = GeneralUtils.CreateTypedDataTableColumn("ChequeDate", "ChequeDate", typeof(System.String), base.Columns);
			// Amount is a Double, so sums of amounts are subject to binary floating-point
			// rounding.
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			_columnRecAmountDate = GeneralUtils.CreateTypedDataTableColumn("RecAmountDate", "RecAmountDate", typeof(System.String), base.Columns);
			_columnReturnBackDate = GeneralUtils.CreateTypedDataTableColumn("ReturnBackDate", "ReturnBackDate", typeof(System.String), base.Columns);
			_columnRecId_ = GeneralUtils.CreateTypedDataTableColumn("RecId_", "RecId_", typeof(System.Int32), base.Columns);
			_columnIncId_ = GeneralUtils.CreateTypedDataTableColumn("IncId_", "IncId_", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// The fields object is tied to TypedViewType.ReceivedCheque1TypedView, and its field
			// set is expected to match the columns created above.
			_fields = DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ReceivedCheque1TypedView);
			#endregion

			// This is called only after every column field and _fields have been assigned, so
			// handlers see a complete schema.
			OnInitialized();
		}

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Each name must match the column name given in InitClass exactly.
			// DataColumnCollection returns null for an unknown name, and the row accessors would
			// then index with a null column.
			_columnId = base.Columns["Id"];
			_columnNumber = base.Columns["Number"];
			_columnBank = base.Columns["Bank"];
			_columnBranch = base.Columns["Branch"];
			_columnOwner = base.Columns["Owner"];
			_columnChequeDate = base.Columns["ChequeDate"];
			_columnAmount = base.Columns["Amount"];
			_columnRecAmountDate = base.Columns["RecAmountDate"];
			_columnReturnBackDate = base.Columns["ReturnBackDate"];
			_columnRecId_ = base.Columns["RecId_"];
			_columnIncId_ = base.Columns["IncId_"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// _fields is rebuilt from the factory here rather than copied, so the clone or
			// deserialized table does not share the fields object of the source table.
			_fields = DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ReceivedCheque1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The clone has its own DataColumn objects. Its column fields must point at those and
			// not at this table's columns, so InitMembers resolves them again by name on the
			// clone.
			ReceivedCheque1TypedView cloneToReturn = ((ReceivedCheque1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// DataTable.Clone creates the new table through this method, so the clone starts as a
			// ReceivedCheque1TypedView with its schema built by InitClass.
			return new ReceivedCheque1TypedView();
		}

		/// <summary>Gets the custom properties hashtable per field of this typed view</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}

		/// <summary>Returns the custom properties hashtable per field of this typed view. Is merged with base elements' custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}

		/// <summary>Gets the custom properties hashtable of the fields of this typed view</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}

		/// <summary>Returns the custom properties hashtable per field of this typed view, so the fields of the elements as well. Is merged with the base elements' fields custom properties.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn IdColumn { get { return _columnId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn NumberColumn { get { return _columnNumber;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn BankColumn { get { return _columnBank;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn BranchColumn { get { return _columnBranch;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn OwnerColumn { get { return _columnOwner;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn ChequeDateColumn { get { return _columnChequeDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn RecAmountDateColumn { get { return _columnRecAmountDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn ReturnBackDateColumn { get { return _columnReturnBackDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn RecId_Column { get { return _columnRecId_;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn IncId_Column { get { return _columnIncId_;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}

		/// <summary>Returns the column object belonging to the field.</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
		/// <summary>
		/// This is the explicit ITypedView2 member, and it passes through the row count of the
		/// table.
		/// </summary>
		int ITypedView2.Count
		{
			get { return base.Count;}
		}

	}

	/// <summary>Typed datarow for the typedview class.</summary>
	public class ReceivedCheque1Row : System.Data.DataRow
	{
		private ReceivedCheque1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">the rowbuilding object for this row</param>
		protected internal ReceivedCheque1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// A row can only belong to a ReceivedCheque1TypedView. The cast throws if the owning
			// table is of any other type, and every accessor depends on _parent for its column.
			_parent = ((ReceivedCheque1TypedView)(this.Table));
		}

		/// <summary>Represents the resultset field 'Id'.<br/>Property characteristics:<br/>- Type:System.Int32</summary>
		public System.Int32 Id
		{
			// A DBNull value comes back as the type default from TypeDefaultValue, so a stored 0
			// can't be told apart from a null here. Call IsIdNull when the difference matters. The
			// same holds for every getter below.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];}
			set { this[_parent.IdColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Id' is DBNull, false otherwise</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}

		/// <summary>Puts the value of field 'Id' to DBNull</summary>
		public void SetIdNull()
		{
			// The column keeps its value type, and the null state is stored as DBNull rather than
			// as a default value.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'Number'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String Number
		{
			// A DBNull Number yields the string type default from TypeDefaultValue. Use
			// IsNumberNull to tell a missing value from a stored one.
			get { return IsNumberNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NumberColumn];}
			set { this[_parent.NumberColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Number' is DBNull, false otherwise</summary>
		public bool IsNumberNull()
		{
			return IsNull(_parent.NumberColumn);
		}

		/// <summary>Puts the value of field 'Number' to DBNull</summary>
		public void SetNumberNull()
		{
			this[_parent.NumberColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'Bank'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String Bank
		{
			get { return IsBankNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.BankColumn];}
			set { this[_parent.BankColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Bank' is DBNull, false otherwise</summary>
		public bool IsBankNull()
		{
			return IsNull(_parent.BankColumn);
		}

		/// <summary>Puts the value of field 'Bank' to DBNull</summary>
		public void SetBankNull()
		{
			this[_parent.BankColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'Branch'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String Branch
		{
			get { return IsBranchNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.BranchColumn];}
			set { this[_parent.BranchColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Branch' is DBNull, false otherwise</summary>
		public bool IsBranchNull()
		{
			return IsNull(_parent.BranchColumn);
		}

		/// <summary>Puts the value of field 'Branch' to DBNull</summary>
		public void SetBranchNull()
		{
			this[_parent.BranchColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'Owner'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String Owner
		{
			get { return IsOwnerNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.OwnerColumn];}
			set { this[_parent.OwnerColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Owner' is DBNull, false otherwise</summary>
		public bool IsOwnerNull()
		{
			return IsNull(_parent.OwnerColumn);
		}

		/// <summary>Puts the value of field 'Owner' to DBNull</summary>
		public void SetOwnerNull()
		{
			this[_parent.OwnerColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'ChequeDate'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String ChequeDate
		{
			get { return IsChequeDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ChequeDateColumn];}
			set { this[_parent.ChequeDateColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'ChequeDate' is DBNull, false otherwise</summary>
		public bool IsChequeDateNull()
		{
			return IsNull(_parent.ChequeDateColumn);
		}

		/// <summary>Puts the value of field 'ChequeDate' to DBNull</summary>
		public void SetChequeDateNull()
		{
			this[_parent.ChequeDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'Amount'.<br/>Property characteristics:<br/>- Type:System.Double</summary>
		public System.Double Amount
		{
			// A DBNull Amount reads as the Double default, so an amount that is absent looks like
			// a zero amount unless IsAmountNull is checked.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn];}
			set { this[_parent.AmountColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'Amount' is DBNull, false otherwise</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}

		/// <summary>Puts the value of field 'Amount' to DBNull</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'RecAmountDate'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String RecAmountDate
		{
			get { return IsRecAmountDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.RecAmountDateColumn];}
			set { this[_parent.RecAmountDateColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'RecAmountDate' is DBNull, false otherwise</summary>
		public bool IsRecAmountDateNull()
		{
			return IsNull(_parent.RecAmountDateColumn);
		}

		/// <summary>Puts the value of field 'RecAmountDate' to DBNull</summary>
		public void SetRecAmountDateNull()
		{
			this[_parent.RecAmountDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'ReturnBackDate'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String ReturnBackDate
		{
			get { return IsReturnBackDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ReturnBackDateColumn];}
			set { this[_parent.ReturnBackDateColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'ReturnBackDate' is DBNull, false otherwise</summary>
		public bool IsReturnBackDateNull()
		{
			return IsNull(_parent.ReturnBackDateColumn);
		}

		/// <summary>Puts the value of field 'ReturnBackDate' to DBNull</summary>
		public void SetReturnBackDateNull()
		{
			this[_parent.ReturnBackDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'RecId_'.<br/>Property characteristics:<br/>- Type:System.Int32</summary>
		public System.Int32 RecId_
		{
			// RecId_ reads as the Int32 default when it is DBNull, so a missing reference and a
			// stored default value look the same here.
			get { return IsRecId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RecId_Column];}
			set { this[_parent.RecId_Column] = value;}
		}
		/// <summary>Returns true if the value in field 'RecId_' is DBNull, false otherwise</summary>
		public bool IsRecId_Null()
		{
			return IsNull(_parent.RecId_Column);
		}

		/// <summary>Puts the value of field 'RecId_' to DBNull</summary>
		public void SetRecId_Null()
		{
			this[_parent.RecId_Column] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'IncId_'.<br/>Property characteristics:<br/>- Type:System.Int32</summary>
		public System.Int32 IncId_
		{
			get { return IsIncId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IncId_Column];}
			set { this[_parent.IncId_Column] = value;}
		}
		/// <summary>Returns true if the value in field 'IncId_' is DBNull, false otherwise</summary>
		public bool IsIncId_Null()
		{
			return IsNull(_parent.IncId_Column);
		}

		/// <summary>Puts the value of field 'IncId_' to DBNull</summary>
		public void SetIncId_Null()
		{
			this[_parent.IncId_Column] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'InsertDate'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String InsertDate
		{
			// The insert and update dates are strings like the other dates, and they are returned
			// without any conversion.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'InsertDate' is DBNull, false otherwise</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Puts the value of field 'InsertDate' to DBNull</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'InsertPersonId'.<br/>Property characteristics:<br/>- Type:System.Int32</summary>
		public System.Int32 InsertPersonId
		{
			// The person ids read as the Int32 default when they are DBNull. Check
			// IsInsertPersonIdNull before treating the value as a real id.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'InsertPersonId' is DBNull, false otherwise</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Puts the value of field 'InsertPersonId' to DBNull</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'UpdateDate'.<br/>Property characteristics:<br/>- Type:System.String</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'UpdateDate' is DBNull, false otherwise</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Puts the value of field 'UpdateDate' to DBNull</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the resultset field 'UpdatePersonId'.<br/>Property characteristics:<br/>- Type:System.Int32</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value;}
		}
		/// <summary>Returns true if the value in field 'UpdatePersonId' is DBNull, false otherwise</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Puts the value of field 'UpdatePersonId' to DBNull</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
