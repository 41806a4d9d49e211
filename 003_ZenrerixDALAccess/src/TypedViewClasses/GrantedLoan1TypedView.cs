using System;
using System.Collections;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
    /// <summary>Typed datatable for the view 'GrantedLoan1TypedView'.<br/><br/></summary>
	[Serializable]
	[System.ComponentModel.DesignerCategory("Code")]
	[System.ComponentModel.ToolboxItem(true)]
	[System.ComponentModel.DesignTimeVisible(true)]
	public class GrantedLoan1TypedView : TypedViewBase<GrantedLoan1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnAmount;
		private DataColumn _columnReturnedAmount;
		private DataColumn _columnLoanDate;
		private DataColumn _columnCostId;
		private DataColumn _columnDuesId;
		private DataColumn _columnPersonId;
		private DataColumn _columnDescription;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// AmountOfFields must equal the number of columns created in InitClass, here 12; adding or
		/// removing a column means changing this count too.
		/// </summary>
		private const int AmountOfFields = 12;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static GrantedLoan1TypedView()
		{
			// Runs once per type before first use, so the static hashtables are shared by every
			// instance and exist before any instance asks for them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Default constructor.</summary>
		public GrantedLoan1TypedView() : base("GrantedLoan1")
		{
			InitClass();
		}

		/// <summary>Constructor to further initialize an instance.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		protected GrantedLoan1TypedView(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// With any serialization optimization other than None, the column fields are left
			// unset here, so code relying on them after deserialization depends on the base class
			// restoring them.
			if (SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None)
			{
				// The columns already come back with the serialized table, so they are looked up
				// by name rather than created again, which would fail on duplicate names.
				InitMembers();
			}
		}
		
		/// <summary>Returns a new IEntityFields2 object which represents the fields of the view/typed view.</summary>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// Returns the same fields object on every call, built in InitClass or InitMembers, not
			// a fresh one; changes made by a caller are seen by later callers.
			return _fields;
		}
		

		/// <summary>Creates a new typed row during the build of the datatable during a Fill session by a dataadapter.</summary>
		/// <param name="rowBuilder">The builder object to use for building the row</param>
		/// <returns>the new typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// A Fill builds rows through this override, so each row is a GrantedLoan1Row that can
			// reach the typed column accessors of this table.
			return new GrantedLoan1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
            Hashtable fieldHashtable;
            fieldHashtable = new Hashtable();
			// Each key must be unique and match a column name exactly; Hashtable.Add throws on a
			// duplicate key, and that failure would make the type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReturnedAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("LoanDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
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
			// Column names given here are the ones InitMembers looks up by string, so both places
			// must keep the same spelling.
			TableName = "GrantedLoan1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			_columnReturnedAmount = GeneralUtils.CreateTypedDataTableColumn("ReturnedAmount", "ReturnedAmount", typeof(System.Double), base.Columns);
			// LoanDate, InsertDate and UpdateDate are stored as strings, not DateTime, so sorting
			// or comparing them is textual.
			_columnLoanDate = GeneralUtils.CreateTypedDataTableColumn("LoanDate", "LoanDate", typeof(System.String), base.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(System.Int32), base.Columns);
			_columnDuesId = GeneralUtils.CreateTypedDataTableColumn("DuesId", "DuesId", typeof(System.Int32), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(System.String), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);

			// The fields object is built only after all columns exist, and OnInitialized is called
			// last so any hook sees a complete table.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.GrantedLoan1TypedView);
			OnInitialized();
		}


		/// <summary>Initializes the member variables of the class.</summary>
		private void InitMembers()
		{
			// Looks up existing columns by name; a name missing from Columns leaves the field null
			// and the row accessors then fail.
			_columnId = base.Columns["Id"]; 
			_columnAmount = base.Columns["Amount"]; 
			_columnReturnedAmount = base.Columns["ReturnedAmount"]; 
			_columnLoanDate = base.Columns["LoanDate"]; 
			_columnCostId = base.Columns["CostId"]; 
			_columnDuesId = base.Columns["DuesId"]; 
			_columnPersonId = base.Columns["PersonId"]; 
			_columnDescription = base.Columns["Description"]; 
			_columnInsertDate = base.Columns["InsertDate"]; 
			_columnInsertPersonId = base.Columns["InsertPersonId"]; 
			_columnUpdateDate = base.Columns["UpdateDate"]; 
			_columnUpdatePersonId = base.Columns["UpdatePersonId"]; 

			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.GrantedLoan1TypedView);
		}


		#region Clone and Create methods
		/// <summary>Clones this instance of the DataTable</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies the schema but not these private fields, so they must be rebound
			// to the clone's own columns; without this the clone's rows would index columns of the
			// original table.
			GrantedLoan1TypedView clone = (GrantedLoan1TypedView)base.Clone();
			clone.InitMembers();
			return clone;
		}
		

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Needed so the base class creates this typed table and not a plain DataTable when it
			// makes new instances.
			return new GrantedLoan1TypedView();
		}
		#endregion
	
		#region Public static properties
		/// <summary>The custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties { get { return _customProperties;}}
		/// <summary>The custom properties for the type of this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return GrantedLoan1TypedView.CustomProperties;}}

		/// <summary>The custom properties for the fields of this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;}}
		/// <summary>The custom properties for the fields of the type of this TypedView instance.</summary>
		[System.ComponentModel.Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return GrantedLoan1TypedView.FieldsCustomProperties;}}
		#endregion

		#region Public Properties
		/// <summary>Returns the datacolumn which stores the IdColumn</summary>
		internal DataColumn IdColumn { get { return _columnId;}}

		/// <summary>Returns the datacolumn which stores the AmountColumn</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}

		/// <summary>Returns the datacolumn which stores the ReturnedAmountColumn</summary>
		internal DataColumn ReturnedAmountColumn { get { return _columnReturnedAmount;}}

		/// <summary>Returns the datacolumn which stores the LoanDateColumn</summary>
		internal DataColumn LoanDateColumn { get { return _columnLoanDate;}}

		/// <summary>Returns the datacolumn which stores the CostIdColumn</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId;}}

		/// <summary>Returns the datacolumn which stores the DuesIdColumn</summary>
		internal DataColumn DuesIdColumn { get { return _columnDuesId;}}

		/// <summary>Returns the datacolumn which stores the PersonIdColumn</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId;}}

		/// <summary>Returns the datacolumn which stores the DescriptionColumn</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription;}}

		/// <summary>Returns the datacolumn which stores the InsertDateColumn</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}

		/// <summary>Returns the datacolumn which stores the InsertPersonIdColumn</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}

		/// <summary>Returns the datacolumn which stores the UpdateDateColumn</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}

		/// <summary>Returns the datacolumn which stores the UpdatePersonIdColumn</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}

		/// <summary>
		/// Explicit interface member that forwards to the row count of the table.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count;}}
		#endregion
	}

    /// <summary>Typed datarow for the typed datatable GrantedLoan1</summary>
    public class GrantedLoan1Row : System.Data.DataRow
	{
		/// <summary>
		/// Cached owning table, so each accessor reaches its column without casting Table on every
		/// call.
		/// </summary>
		private GrantedLoan1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal GrantedLoan1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast holds because rows are created only through NewRowFromBuilder of
			// GrantedLoan1TypedView.
			_parent = (GrantedLoan1TypedView)this.Table;
		}

		#region Class Property Declarations
		/// <summary>Gets / sets value of IdColumn.</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the type default, so a NULL and a stored value equal to that
			// default cannot be told apart here; call IsIdNull to distinguish them.
			get { return IsIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Gets / sets value of AmountColumn.</summary>
		public System.Double Amount
		{
			// A NULL Amount reads as the Double default; use IsAmountNull when NULL must be kept
			// apart from a real amount.
			get { return IsAmountNull() ? (System.Double) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		
		/// <summary>Gets / sets value of ReturnedAmountColumn.</summary>
		public System.Double ReturnedAmount
		{
			get { return IsReturnedAmountNull() ? (System.Double) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.ReturnedAmountColumn]; }
			set { this[_parent.ReturnedAmountColumn] = value; }
		}
		
		/// <summary>Gets / sets value of LoanDateColumn.</summary>
		public System.String LoanDate
		{
			// For string columns a NULL returns whatever the default helper gives for String;
			// callers should check IsLoanDateNull rather than the returned value.
			get { return IsLoanDateNull() ? (System.String) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.LoanDateColumn]; }
			set { this[_parent.LoanDateColumn] = value; }
		}
		
		/// <summary>Gets / sets value of CostIdColumn.</summary>
		public System.Int32 CostId
		{
			get { return IsCostIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[_parent.CostIdColumn] = value; }
		}
		
		/// <summary>Gets / sets value of DuesIdColumn.</summary>
		public System.Int32 DuesId
		{
			get { return IsDuesIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[_parent.DuesIdColumn] = value; }
		}
		
		/// <summary>Gets / sets value of PersonIdColumn.</summary>
		public System.Int32 PersonId
		{
			get { return IsPersonIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[_parent.PersonIdColumn] = value; }
		}
		
		/// <summary>Gets / sets value of DescriptionColumn.</summary>
		public System.String Description
		{
			get { return IsDescriptionNull() ? (System.String) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}
		
		/// <summary>Gets / sets value of InsertDateColumn.</summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Gets / sets value of InsertPersonIdColumn.</summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Gets / sets value of UpdateDateColumn.</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Gets / sets value of UpdatePersonIdColumn.</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32) Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		#endregion
	
		#region Class Methods
		/// <summary>Verifies if the value of the column with IdColumn is NULL.</summary>
		public System.Boolean IsIdNull()	
		{
			return IsNull(_parent.IdColumn);
		}
	
		/// <summary>Sets the value of the column with IdColumn to NULL.</summary>
		public void SetIdNull()	
		{
			// DBNull marks the database NULL; assigning null or a default value instead would not
			// make IsIdNull return true.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with AmountColumn is NULL.</summary>
		public System.Boolean IsAmountNull()	
		{
			return IsNull(_parent.AmountColumn);
		}
	
		/// <summary>Sets the value of the column with AmountColumn to NULL.</summary>
		public void SetAmountNull()	
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with ReturnedAmountColumn is NULL.</summary>
		public System.Boolean IsReturnedAmountNull()	
		{
			return IsNull(_parent.ReturnedAmountColumn);
		}
	
		/// <summary>Sets the value of the column with ReturnedAmountColumn to NULL.</summary>
		public void SetReturnedAmountNull()	
		{
			this[_parent.ReturnedAmountColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with LoanDateColumn is NULL.</summary>
		public System.Boolean IsLoanDateNull()	
		{
			return IsNull(_parent.LoanDateColumn);
		}
	
		/// <summary>Sets the value of the column with LoanDateColumn to NULL.</summary>
		public void SetLoanDateNull()	
		{
			this[_parent.LoanDateColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with CostIdColumn is NULL.</summary>
		public System.Boolean IsCostIdNull()	
		{
			return IsNull(_parent.CostIdColumn);
		}
	
		/// <summary>Sets the value of the column with CostIdColumn to NULL.</summary>
		public void SetCostIdNull()	
		{
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with DuesIdColumn is NULL.</summary>
		public System.Boolean IsDuesIdNull()	
		{
			return IsNull(_parent.DuesIdColumn);
		}
	
		/// <summary>Sets the value of the column with DuesIdColumn to NULL.</summary>
		public void SetDuesIdNull()	
		{
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with PersonIdColumn is NULL.</summary>
		public System.Boolean IsPersonIdNull()	
		{
			return IsNull(_parent.PersonIdColumn);
		}
	
		/// <summary>Sets the value of the column with PersonIdColumn to NULL.</summary>
		public void SetPersonIdNull()	
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with DescriptionColumn is NULL.</summary>
		public System.Boolean IsDescriptionNull()	
		{
			return IsNull(_parent.DescriptionColumn);
		}
	
		/// <summary>Sets the value of the column with DescriptionColumn to NULL.</summary>
		public void SetDescriptionNull()	
		{
			this[_parent.DescriptionColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with InsertDateColumn is NULL.</summary>
		public System.Boolean IsInsertDateNull()	
		{
			return IsNull(_parent.InsertDateColumn);
		}
	
		/// <summary>Sets the value of the column with InsertDateColumn to NULL.</summary>
		public void SetInsertDateNull()	
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with InsertPersonIdColumn is NULL.</summary>
		public System.Boolean IsInsertPersonIdNull()	
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
	
		/// <summary>Sets the value of the column with InsertPersonIdColumn to NULL.</summary>
		public void SetInsertPersonIdNull()	
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with UpdateDateColumn is NULL.</summary>
		public System.Boolean IsUpdateDateNull()	
		{
			return IsNull(_parent.UpdateDateColumn);
		}
	
		/// <summary>Sets the value of the column with UpdateDateColumn to NULL.</summary>
		public void SetUpdateDateNull()	
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
			
		/// <summary>Verifies if the value of the column with UpdatePersonIdColumn is NULL.</summary>
		public System.Boolean IsUpdatePersonIdNull()	
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
	
		/// <summary>Sets the value of the column with UpdatePersonIdColumn to NULL.</summary>
		public void SetUpdatePersonIdNull()	
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
			
		#endregion

	}
}
