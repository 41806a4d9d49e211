using System;
using System.Collections;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'RecurringCost1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class RecurringCost1TypedView : TypedViewBase<RecurringCost1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnCostKindId;
		private DataColumn _columnAmount;
		private DataColumn _columnFromDate;
		private DataColumn _columnToDate;
		private DataColumn _columnComment;
		private DataColumn _columnBankAccount_;
		private DataColumn _columnGroupId;
		private DataColumn _columnContractor;
		private DataColumn _columnProjectId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		/// <summary>
		/// These tables are static, so every instance of this view shares them and any change made
		/// through one instance is seen by all.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		#endregion

		#region Class Constants
		/// <summary>
		/// This must match the number of columns that InitClass creates, which is fourteen.
		/// </summary>
		private const int AmountOfFields = 14;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static RecurringCost1TypedView()
		{
			// Runs once per type, before first use, so the static property tables exist before any
			// instance or the static accessors can reach them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary> CTor</summary>
		public RecurringCost1TypedView() 
			: base("RecurringCost1")
		{
			InitClass();
		}

        /// <summary>Protected CTor for deserialization</summary>
		protected RecurringCost1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}
		#region Custom Methods
		/// <summary> Gets the fields object set (collection of IEntityField2 instances) with detailed information</summary>
		/// <returns>Ready to use IEntityFields2 object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Function which creates a new instance of the row class for this typed datatable.</summary>
		/// <param name="rowBuilder">Row builder instance to use.</param>
		/// <returns>Newly created empty typed row object.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// The table needs this override so that every row it creates is a RecurringCost1Row;
			// the row's constructor relies on its table being this type.
			return new RecurringCost1Row(rowBuilder);
		}

		/// <summary>Creates the static hashtables used by custom type property functionality.</summary>
		private static void SetupCustomPropertyHashtables() 
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each key must equal a column name in InitClass, since callers look up per-field
			// properties by that name; each field gets its own empty table.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("FromDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ToDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("BankAccount_", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Contractor", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ProjectId", fieldHashtable);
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
			TableName = "RecurringCost1";
			// The column name and caption given here are also the keys InitMembers later uses to
			// look the columns up again, so renaming one means updating both places.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnCostKindId = GeneralUtils.CreateTypedDataTableColumn("CostKindId", "CostKindId", typeof(System.Int32), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", "Amount", typeof(System.Double), base.Columns);
			_columnFromDate = GeneralUtils.CreateTypedDataTableColumn("FromDate", "FromDate", typeof(System.String), base.Columns);
			_columnToDate = GeneralUtils.CreateTypedDataTableColumn("ToDate", "ToDate", typeof(System.String), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", "Comment", typeof(System.String), base.Columns);
			_columnBankAccount_ = GeneralUtils.CreateTypedDataTableColumn("BankAccount_", "BankAccount_", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", "GroupId", typeof(System.Int32), base.Columns);
			_columnContractor = GeneralUtils.CreateTypedDataTableColumn("Contractor", "Contractor", typeof(System.Int32), base.Columns);
			_columnProjectId = GeneralUtils.CreateTypedDataTableColumn("ProjectId", "ProjectId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			
			// The field metadata is built fresh for each instance from the view's type, so
			// GetFieldsInfo returns the instance's own object and not a shared one.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecurringCost1TypedView);
			// Called last so that any handler sees the columns and fields already set up.
			OnInitialized();
		}
		
		/// <summary>Initializes the member members</summary>
		private void InitMembers()
		{
			// These names must match the ones used in InitClass; a name that does not match leaves
			// the field null, and every row accessor for that column then fails.
			_columnId = base.Columns["Id"];
			_columnCostKindId = base.Columns["CostKindId"];
			_columnAmount = base.Columns["Amount"];
			_columnFromDate = base.Columns["FromDate"];
			_columnToDate = base.Columns["ToDate"];
			_columnComment = base.Columns["Comment"];
			_columnBankAccount_ = base.Columns["BankAccount_"];
			_columnGroupId = base.Columns["GroupId"];
			_columnContractor = base.Columns["Contractor"];
			_columnProjectId = base.Columns["ProjectId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.RecurringCost1TypedView);
			}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base Clone copies the schema but not this class's private column fields, so they
			// are reattached by name before the clone is returned.
			RecurringCost1TypedView cloneToReturn = ((RecurringCost1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance() 
		{
			// The base uses this to build empty copies of the table, and the instance it returns
			// goes through InitClass like any new one.
			return new RecurringCost1TypedView();
		}

		#endregion
		#region Class Property Declarations
		/// <summary>Returns the hashtable with the custom properties for the TypedView type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Returns the hashtable with the custom properties for the fields of the TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		/// <summary>Returns the custom properties for this instance of the typed list. If you want to provide per-instance custom properties, override this property.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}

		/// <summary>Returns the custom properties for the fields for this instance of the typed list. If you want to provide per-instance field custom properties, override this property.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn CostKindIdColumn { get { return _columnCostKindId; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn FromDateColumn { get { return _columnFromDate; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn ToDateColumn { get { return _columnToDate; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn BankAccount_Column { get { return _columnBankAccount_; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn ContractorColumn { get { return _columnContractor; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn ProjectIdColumn { get { return _columnProjectId; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns corresponding TypedViewTableColumn object instance for ReadOnly usage.</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>Returns the amount of rows in this typed view</summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion

	}

	/// <summary>Typed datarow for the view 'RecurringCost1'</summary>
	public class RecurringCost1Row : DataRow
	{
		private RecurringCost1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal RecurringCost1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// A row can only be built by a RecurringCost1TypedView; the cast below throws if the
			// owning table is any other type.
			_parent = ((RecurringCost1TypedView)(this.Table));
		}
		
		#region Class Property Declarations
		/// <summary>Gets or sets the Id. </summary>
		public System.Int32 Id
		{
			// An empty Id reads as the Int32 default value, so it cannot be told apart from a
			// stored default; check IsIdNull when that matters.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the CostKindId. </summary>
		public System.Int32 CostKindId
		{
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostKindIdColumn]; }
			set { this[_parent.CostKindIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsCostKindIdNull() { return IsNull(_parent.CostKindIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetCostKindIdNull() { this[_parent.CostKindIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the Amount. </summary>
		public System.Double Amount
		{
			// An empty Amount reads as the Double default, so totals add nothing for empty rows
			// instead of failing.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsAmountNull() { return IsNull(_parent.AmountColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetAmountNull() { this[_parent.AmountColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the FromDate. </summary>
		public System.String FromDate
		{
			// FromDate and ToDate are text, so range checks on them compare strings, not dates; an
			// empty one returns the String default.
			get { return IsFromDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.FromDateColumn]; }
			set { this[_parent.FromDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsFromDateNull() { return IsNull(_parent.FromDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetFromDateNull() { this[_parent.FromDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the ToDate. </summary>
		public System.String ToDate
		{
			get { return IsToDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ToDateColumn]; }
			set { this[_parent.ToDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsToDateNull() { return IsNull(_parent.ToDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetToDateNull() { this[_parent.ToDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the Comment. </summary>
		public System.String Comment
		{
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[_parent.CommentColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsCommentNull() { return IsNull(_parent.CommentColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetCommentNull() { this[_parent.CommentColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the BankAccount_. </summary>
		public System.Int32 BankAccount_
		{
			// An empty BankAccount_ falls back to the Int32 default; use IsBankAccount_Null to
			// tell a missing account from a stored value.
			get { return IsBankAccount_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.BankAccount_Column]; }
			set { this[_parent.BankAccount_Column] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsBankAccount_Null() { return IsNull(_parent.BankAccount_Column); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetBankAccount_Null() { this[_parent.BankAccount_Column] = System.Convert.DBNull; }

		/// <summary>Gets or sets the GroupId. </summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsGroupIdNull() { return IsNull(_parent.GroupIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetGroupIdNull() { this[_parent.GroupIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the Contractor. </summary>
		public System.Int32 Contractor
		{
			// Contractor, GroupId and ProjectId all read as the Int32 default when empty, so check
			// their null methods before treating the result as a reference.
			get { return IsContractorNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractorColumn]; }
			set { this[_parent.ContractorColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsContractorNull() { return IsNull(_parent.ContractorColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetContractorNull() { this[_parent.ContractorColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the ProjectId. </summary>
		public System.Int32 ProjectId
		{
			get { return IsProjectIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ProjectIdColumn]; }
			set { this[_parent.ProjectIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsProjectIdNull() { return IsNull(_parent.ProjectIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetProjectIdNull() { this[_parent.ProjectIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertDate. </summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertPersonId. </summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdateDate. </summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdatePersonId. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value of the requested field equals null, false otherwise.</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary> Sets the value of the field to null</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
