using System;
using System.ComponentModel;
using System.Data;
using System.Xml.Schema;
using System.Xml.Serialization;
using System.Collections;
using System.Runtime.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed DataTable for the TypedView 'ExpensePaymentHistory1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public partial class ExpensePaymentHistory1TypedView : TypedViewBase<ExpensePaymentHistory1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnCostId;
		private DataColumn _columnPayDate;
		private DataColumn _columnAmount;
		private DataColumn _columnPayKind;
		private DataColumn _columnReferenceId;
		private DataColumn _columnComment;
		private DataColumn _columnChequeId;
		private DataColumn _columnAccountId;
		private DataColumn _columnRecMoneyId;
		private DataColumn _columnAccountTransferId;
		private DataColumn _columnTopId;
		private DataColumn _columnToCredit;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private const int AmountOfFields = 17;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		#endregion

		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static ExpensePaymentHistory1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public ExpensePaymentHistory1TypedView() : base("ExpensePaymentHistory1")
		{
			InitClass();
		}

		/// <summary>CTor for deserialization</summary>
		protected ExpensePaymentHistory1TypedView(SerializationInfo info, StreamingContext context): base(info, context)
		{
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		
		/// <summary>Gets the field object for the specified field index.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary> Creates a new typed row during the build of the datatable during a Fill action by a dataadapter.</summary>
		/// <param name="rowBuilder">Supplied by ADO.NET</param>
		/// <returns>the new typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			return new ExpensePaymentHistory1Row(rowBuilder);
		}



		/// <summary>Fills the hashtables for custom properties and field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PayDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PayKind", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ReferenceId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ChequeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AccountId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AccountTransferId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TopId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ToCredit", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		
		/// <summary>Initializes the class by creating columns and fields.</summary>
		protected override void InitClass()
		{
			TableName = "ExpensePaymentHistory1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", @"CostId", typeof(System.Int32), base.Columns);
			_columnPayDate = GeneralUtils.CreateTypedDataTableColumn("PayDate", @"PayDate", typeof(System.String), base.Columns);
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), base.Columns);
			_columnPayKind = GeneralUtils.CreateTypedDataTableColumn("PayKind", @"PayKind", typeof(System.String), base.Columns);
			_columnReferenceId = GeneralUtils.CreateTypedDataTableColumn("ReferenceId", @"ReferenceId", typeof(System.String), base.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns);
			_columnChequeId = GeneralUtils.CreateTypedDataTableColumn("ChequeId", @"ChequeId", typeof(System.Int32), base.Columns);
			_columnAccountId = GeneralUtils.CreateTypedDataTableColumn("AccountId", @"AccountId", typeof(System.Int32), base.Columns);
			_columnRecMoneyId = GeneralUtils.CreateTypedDataTableColumn("RecMoneyId", @"RecMoneyId", typeof(System.Int32), base.Columns);
			_columnAccountTransferId = GeneralUtils.CreateTypedDataTableColumn("AccountTransferId", @"AccountTransferId", typeof(System.Int32), base.Columns);
			_columnTopId = GeneralUtils.CreateTypedDataTableColumn("TopId", @"TopId", typeof(System.Int32), base.Columns);
			_columnToCredit = GeneralUtils.CreateTypedDataTableColumn("ToCredit", @"ToCredit", typeof(System.Boolean), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpensePaymentHistory1TypedView);
			OnInitialized();
		}
		
		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			_columnId = base.Columns["Id"];
			_columnCostId = base.Columns["CostId"];
			_columnPayDate = base.Columns["PayDate"];
			_columnAmount = base.Columns["Amount"];
			_columnPayKind = base.Columns["PayKind"];
			_columnReferenceId = base.Columns["ReferenceId"];
			_columnComment = base.Columns["Comment"];
			_columnChequeId = base.Columns["ChequeId"];
			_columnAccountId = base.Columns["AccountId"];
			_columnRecMoneyId = base.Columns["RecMoneyId"];
			_columnAccountTransferId = base.Columns["AccountTransferId"];
			_columnTopId = base.Columns["TopId"];
			_columnToCredit = base.Columns["ToCredit"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExpensePaymentHistory1TypedView);
		}
		
		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			ExpensePaymentHistory1TypedView cloneToReturn = (ExpensePaymentHistory1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new ExpensePaymentHistory1TypedView();
		}
		#endregion

		#region Custom Properties
		/// <summary>Gets the Hashtable with custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary>Gets the Hashtable with custom properties for this TypedView type, through the instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			get { return CustomProperties;}
		}

		/// <summary>Gets the Hashtable with custom properties for fields for this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Gets the Hashtable with custom properties for fields for this TypedView type, through the instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties;}
		}
		#endregion
		
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.Id in the typed view</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.CostId in the typed view</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.PayDate in the typed view</summary>
		internal DataColumn PayDateColumn { get { return _columnPayDate; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.Amount in the typed view</summary>
		internal DataColumn AmountColumn { get { return _columnAmount; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.PayKind in the typed view</summary>
		internal DataColumn PayKindColumn { get { return _columnPayKind; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.ReferenceId in the typed view</summary>
		internal DataColumn ReferenceIdColumn { get { return _columnReferenceId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.Comment in the typed view</summary>
		internal DataColumn CommentColumn { get { return _columnComment; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.ChequeId in the typed view</summary>
		internal DataColumn ChequeIdColumn { get { return _columnChequeId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.AccountId in the typed view</summary>
		internal DataColumn AccountIdColumn { get { return _columnAccountId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.RecMoneyId in the typed view</summary>
		internal DataColumn RecMoneyIdColumn { get { return _columnRecMoneyId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.AccountTransferId in the typed view</summary>
		internal DataColumn AccountTransferIdColumn { get { return _columnAccountTransferId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.TopId in the typed view</summary>
		internal DataColumn TopIdColumn { get { return _columnTopId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.ToCredit in the typed view</summary>
		internal DataColumn ToCreditColumn { get { return _columnToCredit; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.InsertDate in the typed view</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.InsertPersonId in the typed view</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.UpdateDate in the typed view</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Gets the DataColumn object that represents column PersistentEntity.UpdatePersonId in the typed view</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }

		int ITypedView2.Count => base.Count;
	}

	/// <summary>Typed datarow for the typed datatable ExpensePaymentHistory1</summary>
	public partial class ExpensePaymentHistory1Row : System.Data.DataRow
	{
		private ExpensePaymentHistory1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ExpensePaymentHistory1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			_parent = (ExpensePaymentHistory1TypedView)this.Table;
		}

		/// <summary>Represents the property Id in the typed view</summary>
		public System.Int32 Id
		{
			get { return IsIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if value in column Id is DBNull.Value</summary>
		public bool IsIdNull()
		{
			return this.IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value of column Id to DBNull.Value</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property CostId in the typed view</summary>
		public System.Int32 CostId
		{
			get { return IsCostIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[_parent.CostIdColumn] = value; }
		}
		/// <summary>Returns true if value in column CostId is DBNull.Value</summary>
		public bool IsCostIdNull()
		{
			return this.IsNull(_parent.CostIdColumn);
		}

		/// <summary>Sets the value of column CostId to DBNull.Value</summary>
		public void SetCostIdNull()
		{
			this[_parent.CostIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property PayDate in the typed view</summary>
		public System.String PayDate
		{
			get { return IsPayDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PayDateColumn]; }
			set { this[_parent.PayDateColumn] = value; }
		}
		/// <summary>Returns true if value in column PayDate is DBNull.Value</summary>
		public bool IsPayDateNull()
		{
			return this.IsNull(_parent.PayDateColumn);
		}

		/// <summary>Sets the value of column PayDate to DBNull.Value</summary>
		public void SetPayDateNull()
		{
			this[_parent.PayDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property Amount in the typed view</summary>
		public System.Double Amount
		{
			get { return IsAmountNull() ? (double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		/// <summary>Returns true if value in column Amount is DBNull.Value</summary>
		public bool IsAmountNull()
		{
			return this.IsNull(_parent.AmountColumn);
		}

		/// <summary>Sets the value of column Amount to DBNull.Value</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property PayKind in the typed view</summary>
		public System.String PayKind
		{
			get { return IsPayKindNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PayKindColumn]; }
			set { this[_parent.PayKindColumn] = value; }
		}
		/// <summary>Returns true if value in column PayKind is DBNull.Value</summary>
		public bool IsPayKindNull()
		{
			return this.IsNull(_parent.PayKindColumn);
		}

		/// <summary>Sets the value of column PayKind to DBNull.Value</summary>
		public void SetPayKindNull()
		{
			this[_parent.PayKindColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property ReferenceId in the typed view</summary>
		public System.String ReferenceId
		{
			get { return IsReferenceIdNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ReferenceIdColumn]; }
			set { this[_parent.ReferenceIdColumn] = value; }
		}
		/// <summary>Returns true if value in column ReferenceId is DBNull.Value</summary>
		public bool IsReferenceIdNull()
		{
			return this.IsNull(_parent.ReferenceIdColumn);
		}

		/// <summary>Sets the value of column ReferenceId to DBNull.Value</summary>
		public void SetReferenceIdNull()
		{
			this[_parent.ReferenceIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property Comment in the typed view</summary>
		public System.String Comment
		{
			get { return IsCommentNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[_parent.CommentColumn] = value; }
		}
		/// <summary>Returns true if value in column Comment is DBNull.Value</summary>
		public bool IsCommentNull()
		{
			return this.IsNull(_parent.CommentColumn);
		}

		/// <summary>Sets the value of column Comment to DBNull.Value</summary>
		public void SetCommentNull()
		{
			this[_parent.CommentColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property ChequeId in the typed view</summary>
		public System.Int32 ChequeId
		{
			get { return IsChequeIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ChequeIdColumn]; }
			set { this[_parent.ChequeIdColumn] = value; }
		}
		/// <summary>Returns true if value in column ChequeId is DBNull.Value</summary>
		public bool IsChequeIdNull()
		{
			return this.IsNull(_parent.ChequeIdColumn);
		}

		/// <summary>Sets the value of column ChequeId to DBNull.Value</summary>
		public void SetChequeIdNull()
		{
			this[_parent.ChequeIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property AccountId in the typed view</summary>
		public System.Int32 AccountId
		{
			get { return IsAccountIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AccountIdColumn]; }
			set { this[_parent.AccountIdColumn] = value; }
		}
		/// <summary>Returns true if value in column AccountId is DBNull.Value</summary>
		public bool IsAccountIdNull()
		{
			return this.IsNull(_parent.AccountIdColumn);
		}

		/// <summary>Sets the value of column AccountId to DBNull.Value</summary>
		public void SetAccountIdNull()
		{
			this[_parent.AccountIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property RecMoneyId in the typed view</summary>
		public System.Int32 RecMoneyId
		{
			get { return IsRecMoneyIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RecMoneyIdColumn]; }
			set { this[_parent.RecMoneyIdColumn] = value; }
		}
		/// <summary>Returns true if value in column RecMoneyId is DBNull.Value</summary>
		public bool IsRecMoneyIdNull()
		{
			return this.IsNull(_parent.RecMoneyIdColumn);
		}

		/// <summary>Sets the value of column RecMoneyId to DBNull.Value</summary>
		public void SetRecMoneyIdNull()
		{
			this[_parent.RecMoneyIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property AccountTransferId in the typed view</summary>
		public System.Int32 AccountTransferId
		{
			get { return IsAccountTransferIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AccountTransferIdColumn]; }
			set { this[_parent.AccountTransferIdColumn] = value; }
		}
		/// <summary>Returns true if value in column AccountTransferId is DBNull.Value</summary>
		public bool IsAccountTransferIdNull()
		{
			return this.IsNull(_parent.AccountTransferIdColumn);
		}

		/// <summary>Sets the value of column AccountTransferId to DBNull.Value</summary>
		public void SetAccountTransferIdNull()
		{
			this[_parent.AccountTransferIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property TopId in the typed view</summary>
		public System.Int32 TopId
		{
			get { return IsTopIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.TopIdColumn]; }
			set { this[_parent.TopIdColumn] = value; }
		}
		/// <summary>Returns true if value in column TopId is DBNull.Value</summary>
		public bool IsTopIdNull()
		{
			return this.IsNull(_parent.TopIdColumn);
		}

		/// <summary>Sets the value of column TopId to DBNull.Value</summary>
		public void SetTopIdNull()
		{
			this[_parent.TopIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property ToCredit in the typed view</summary>
		public System.Boolean ToCredit
		{
			get { return IsToCreditNull() ? (bool)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ToCreditColumn]; }
			set { this[_parent.ToCreditColumn] = value; }
		}
		/// <summary>Returns true if value in column ToCredit is DBNull.Value</summary>
		public bool IsToCreditNull()
		{
			return this.IsNull(_parent.ToCreditColumn);
		}

		/// <summary>Sets the value of column ToCredit to DBNull.Value</summary>
		public void SetToCreditNull()
		{
			this[_parent.ToCreditColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property InsertDate in the typed view</summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>Returns true if value in column InsertDate is DBNull.Value</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value of column InsertDate to DBNull.Value</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property InsertPersonId in the typed view</summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>Returns true if value in column InsertPersonId is DBNull.Value</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of column InsertPersonId to DBNull.Value</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property UpdateDate in the typed view</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>Returns true if value in column UpdateDate is DBNull.Value</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of column UpdateDate to DBNull.Value</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property UpdatePersonId in the typed view</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>Returns true if value in column UpdatePersonId is DBNull.Value</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of column UpdatePersonId to DBNull.Value</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
