using System;
using System.Data;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strong Typed DataRow of typed view 'Cost1'.<br/><br/></summary>
	public partial class Cost1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor from the owning table, so every accessor below resolves its
		/// column through the typed view that built this row.
		/// </summary>
		private Cost1TypedView _parent;

			/// <summary>CTor</summary>
		protected internal Cost1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes the row is created only by a Cost1TypedView; a row built for any
			// other table would fail here with an InvalidCastException.
			_parent = (Cost1TypedView)this.Table;
		}

		/// <summary>Gets / sets value of column 'CostKindId', mapped on field 'CostKindId' of view field 'CostKind.Id'.<br/><br/></summary>
		public System.Int32 CostKindId
		{
			// A database null reads back as the Int32 default, 0, so a missing cost kind and an id
			// of 0 look alike; call IsCostKindIdNull when the difference matters.
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostKindIdColumn]; }
			// Assigning a value always stores a non-null value; the only way back to null is
			// SetCostKindIdNull.
			set { this[_parent.CostKindIdColumn] = value; }
		}

		/// <summary>Returns true if the value of CostKindId column is null.</summary>
		public bool IsCostKindIdNull()
		{
			return IsNull(_parent.CostKindIdColumn);
		}
			
		/// <summary>Write NULL in value of CostKindId column.</summary>
		public void SetCostKindIdNull()
		{
			// DBNull, not a C# null, is what the DataRow treats as a null column value, so
			// IsCostKindIdNull returns true after this.
			this[_parent.CostKindIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Amount', mapped on field 'Amount' of view field 'Cost.Amount'.<br/><br/></summary>
		public System.Double Amount
		{
			// A null amount reads as 0.0, which cannot be told apart from a real zero amount
			// without IsAmountNull.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}

		/// <summary>Returns true if the value of Amount column is null.</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}
			
		/// <summary>Write NULL in value of Amount column.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'CostDate', mapped on field 'CostDate' of view field 'Cost.CostDate'.<br/><br/></summary>
		public System.String CostDate
		{
			// The dates are held as strings, not DateTime; a null date reads back as the String
			// default, which is a null reference, so callers must check before using the text.
			get { return IsCostDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CostDateColumn]; }
			// Whatever text is assigned is stored as given; no date format is checked here.
			set { this[_parent.CostDateColumn] = value; }
		}

		/// <summary>Returns true if the value of CostDate column is null.</summary>
		public bool IsCostDateNull()
		{
			return IsNull(_parent.CostDateColumn);
		}
			
		/// <summary>Write NULL in value of CostDate column.</summary>
		public void SetCostDateNull()
		{
			this[_parent.CostDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'StartDate', mapped on field 'StartDate' of view field 'Cost.StartDate'.<br/><br/></summary>
		public System.String StartDate
		{
			get { return IsStartDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.StartDateColumn]; }
			set { this[_parent.StartDateColumn] = value; }
		}

		/// <summary>Returns true if the value of StartDate column is null.</summary>
		public bool IsStartDateNull()
		{
			return IsNull(_parent.StartDateColumn);
		}
			
		/// <summary>Write NULL in value of StartDate column.</summary>
		public void SetStartDateNull()
		{
			this[_parent.StartDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'FinishDate', mapped on field 'FinishDate' of view field 'Cost.FinishDate'.<br/><br/></summary>
		public System.String FinishDate
		{
			get { return IsFinishDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.FinishDateColumn]; }
			set { this[_parent.FinishDateColumn] = value; }
		}

		/// <summary>Returns true if the value of FinishDate column is null.</summary>
		public bool IsFinishDateNull()
		{
			return IsNull(_parent.FinishDateColumn);
		}
			
		/// <summary>Write NULL in value of FinishDate column.</summary>
		public void SetFinishDateNull()
		{
			this[_parent.FinishDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Comment', mapped on field 'Comment' of view field 'Cost.Comment'.<br/><br/></summary>
		public System.String Comment
		{
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[_parent.CommentColumn] = value; }
		}

		/// <summary>Returns true if the value of Comment column is null.</summary>
		public bool IsCommentNull()
		{
			return IsNull(_parent.CommentColumn);
		}
			
		/// <summary>Write NULL in value of Comment column.</summary>
		public void SetCommentNull()
		{
			this[_parent.CommentColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Id', mapped on field 'Id' of view field 'Cost.Id'.<br/><br/></summary>
		public System.Int32 Id
		{
			// A null Id reads as 0, so code that treats 0 as "no record" also catches null ids
			// here.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of Id column is null.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
			
		/// <summary>Write NULL in value of Id column.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'AccountId_', mapped on field 'AccountId' of view field 'Cost.AccountId'.<br/><br/></summary>
		public System.Int32 AccountId_
		{
			// The trailing underscore is part of the column name 'AccountId_', while the view
			// field it maps to is 'AccountId'; both names must stay as they are for the lookups to
			// match.
			get { return IsAccountId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AccountId_Column]; }
			set { this[_parent.AccountId_Column] = value; }
		}

		/// <summary>Returns true if the value of AccountId_ column is null.</summary>
		public bool IsAccountId_Null()
		{
			return IsNull(_parent.AccountId_Column);
		}
			
		/// <summary>Write NULL in value of AccountId_ column.</summary>
		public void SetAccountId_Null()
		{
			this[_parent.AccountId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'GroupId', mapped on field 'GroupId' of view field 'Cost.GroupId'.<br/><br/></summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}

		/// <summary>Returns true if the value of GroupId column is null.</summary>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}
			
		/// <summary>Write NULL in value of GroupId column.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'GroupUsage', mapped on field 'GroupUsage' of view field 'Cost.GroupUsage'.<br/><br/></summary>
		public System.String GroupUsage
		{
			// A null GroupUsage comes back as a null string, not an empty one.
			get { return IsGroupUsageNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GroupUsageColumn]; }
			set { this[_parent.GroupUsageColumn] = value; }
		}

		/// <summary>Returns true if the value of GroupUsage column is null.</summary>
		public bool IsGroupUsageNull()
		{
			return IsNull(_parent.GroupUsageColumn);
		}
			
		/// <summary>Write NULL in value of GroupUsage column.</summary>
		public void SetGroupUsageNull()
		{
			this[_parent.GroupUsageColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Paid', mapped on field 'Paid' of view field 'Cost.Paid'.<br/><br/></summary>
		public System.Boolean Paid
		{
			// A null Paid reads as false, so an unknown payment state looks unpaid unless
			// IsPaidNull is checked first.
			get { return IsPaidNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidColumn]; }
			set { this[_parent.PaidColumn] = value; }
		}

		/// <summary>Returns true if the value of Paid column is null.</summary>
		public bool IsPaidNull()
		{
			return IsNull(_parent.PaidColumn);
		}
			
		/// <summary>Write NULL in value of Paid column.</summary>
		public void SetPaidNull()
		{
			this[_parent.PaidColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'PaidDate', mapped on field 'PaidDate' of view field 'Cost.PaidDate'.<br/><br/></summary>
		public System.String PaidDate
		{
			// PaidDate is read on its own and is not checked against Paid, so the two can
			// disagree.
			get { return IsPaidDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PaidDateColumn]; }
			set { this[_parent.PaidDateColumn] = value; }
		}

		/// <summary>Returns true if the value of PaidDate column is null.</summary>
		public bool IsPaidDateNull()
		{
			return IsNull(_parent.PaidDateColumn);
		}
			
		/// <summary>Write NULL in value of PaidDate column.</summary>
		public void SetPaidDateNull()
		{
			this[_parent.PaidDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'MoneyT', mapped on field 'MoneyT' of view field 'Cost.MoneyT'.<br/><br/></summary>
		public System.Double MoneyT
		{
			// A null MoneyT reads as 0.0, the same as a stored zero.
			get { return IsMoneyTNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.MoneyTColumn]; }
			set { this[_parent.MoneyTColumn] = value; }
		}

		/// <summary>Returns true if the value of MoneyT column is null.</summary>
		public bool IsMoneyTNull()
		{
			return IsNull(_parent.MoneyTColumn);
		}
			
		/// <summary>Write NULL in value of MoneyT column.</summary>
		public void SetMoneyTNull()
		{
			this[_parent.MoneyTColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Contractor', mapped on field 'Contractor' of view field 'Cost.Contractor'.<br/><br/></summary>
		public System.Int32 Contractor
		{
			// Contractor holds an Int32 and a null value reads as 0; IsContractorNull tells "no
			// contractor" apart from an id of 0.
			get { return IsContractorNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractorColumn]; }
			set { this[_parent.ContractorColumn] = value; }
		}

		/// <summary>Returns true if the value of Contractor column is null.</summary>
		public bool IsContractorNull()
		{
			return IsNull(_parent.ContractorColumn);
		}
			
		/// <summary>Write NULL in value of Contractor column.</summary>
		public void SetContractorNull()
		{
			this[_parent.ContractorColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'ProjectId', mapped on field 'ProjectId' of view field 'Cost.ProjectId'.<br/><br/></summary>
		public System.Int32 ProjectId
		{
			get { return IsProjectIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ProjectIdColumn]; }
			set { this[_parent.ProjectIdColumn] = value; }
		}

		/// <summary>Returns true if the value of ProjectId column is null.</summary>
		public bool IsProjectIdNull()
		{
			return IsNull(_parent.ProjectIdColumn);
		}
			
		/// <summary>Write NULL in value of ProjectId column.</summary>
		public void SetProjectIdNull()
		{
			this[_parent.ProjectIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Subscription', mapped on field 'Subscription' of view field 'Cost.Subscription'.<br/><br/></summary>
		public System.Double Subscription
		{
			// Subscription and ConsumptionAmount are doubles, so a null one reads as 0.0 and adds
			// nothing to a sum unless it is excluded.
			get { return IsSubscriptionNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.SubscriptionColumn]; }
			set { this[_parent.SubscriptionColumn] = value; }
		}

		/// <summary>Returns true if the value of Subscription column is null.</summary>
		public bool IsSubscriptionNull()
		{
			return IsNull(_parent.SubscriptionColumn);
		}
			
		/// <summary>Write NULL in value of Subscription column.</summary>
		public void SetSubscriptionNull()
		{
			this[_parent.SubscriptionColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'ConsumptionAmount', mapped on field 'ConsumptionAmount' of view field 'Cost.ConsumptionAmount'.<br/><br/></summary>
		public System.Double ConsumptionAmount
		{
			get { return IsConsumptionAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.ConsumptionAmountColumn]; }
			set { this[_parent.ConsumptionAmountColumn] = value; }
		}

		/// <summary>Returns true if the value of ConsumptionAmount column is null.</summary>
		public bool IsConsumptionAmountNull()
		{
			return IsNull(_parent.ConsumptionAmountColumn);
		}
			
		/// <summary>Write NULL in value of ConsumptionAmount column.</summary>
		public void SetConsumptionAmountNull()
		{
			this[_parent.ConsumptionAmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Branch', mapped on field 'Branch' of view field 'Cost.Branch'.<br/><br/></summary>
		public System.String Branch
		{
			get { return IsBranchNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.BranchColumn]; }
			set { this[_parent.BranchColumn] = value; }
		}

		/// <summary>Returns true if the value of Branch column is null.</summary>
		public bool IsBranchNull()
		{
			return IsNull(_parent.BranchColumn);
		}
			
		/// <summary>Write NULL in value of Branch column.</summary>
		public void SetBranchNull()
		{
			this[_parent.BranchColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'ContractId', mapped on field 'ContractId' of view field 'Cost.ContractId'.<br/><br/></summary>
		public System.Int32 ContractId
		{
			get { return IsContractIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractIdColumn]; }
			set { this[_parent.ContractIdColumn] = value; }
		}

		/// <summary>Returns true if the value of ContractId column is null.</summary>
		public bool IsContractIdNull()
		{
			return IsNull(_parent.ContractIdColumn);
		}
			
		/// <summary>Write NULL in value of ContractId column.</summary>
		public void SetContractIdNull()
		{
			this[_parent.ContractIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Divided', mapped on field 'Divided' of view field 'Cost.Divided'.<br/><br/></summary>
		public System.Boolean Divided
		{
			// A null Divided reads as false, the same as an explicit "not divided".
			get { return IsDividedNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.DividedColumn]; }
			set { this[_parent.DividedColumn] = value; }
		}

		/// <summary>Returns true if the value of Divided column is null.</summary>
		public bool IsDividedNull()
		{
			return IsNull(_parent.DividedColumn);
		}
			
		/// <summary>Write NULL in value of Divided column.</summary>
		public void SetDividedNull()
		{
			this[_parent.DividedColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'DivisionDate', mapped on field 'DivisionDate' of view field 'Cost.DivisionDate'.<br/><br/></summary>
		public System.String DivisionDate
		{
			get { return IsDivisionDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DivisionDateColumn]; }
			set { this[_parent.DivisionDateColumn] = value; }
		}

		/// <summary>Returns true if the value of DivisionDate column is null.</summary>
		public bool IsDivisionDateNull()
		{
			return IsNull(_parent.DivisionDateColumn);
		}
			
		/// <summary>Write NULL in value of DivisionDate column.</summary>
		public void SetDivisionDateNull()
		{
			this[_parent.DivisionDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'DividedBySystem', mapped on field 'DividedBySystem' of view field 'Cost.DividedBySystem'.<br/><br/></summary>
		public System.Boolean DividedBySystem
		{
			// A null DividedBySystem reads as false, and no check against Divided is made here.
			get { return IsDividedBySystemNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.DividedBySystemColumn]; }
			set { this[_parent.DividedBySystemColumn] = value; }
		}

		/// <summary>Returns true if the value of DividedBySystem column is null.</summary>
		public bool IsDividedBySystemNull()
		{
			return IsNull(_parent.DividedBySystemColumn);
		}
			
		/// <summary>Write NULL in value of DividedBySystem column.</summary>
		public void SetDividedBySystemNull()
		{
			this[_parent.DividedBySystemColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'DivisionDescription', mapped on field 'DivisionDescription' of view field 'Cost.DivisionDescription'.<br/><br/></summary>
		public System.String DivisionDescription
		{
			get { return IsDivisionDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DivisionDescriptionColumn]; }
			set { this[_parent.DivisionDescriptionColumn] = value; }
		}

		/// <summary>Returns true if the value of DivisionDescription column is null.</summary>
		public bool IsDivisionDescriptionNull()
		{
			return IsNull(_parent.DivisionDescriptionColumn);
		}
			
		/// <summary>Write NULL in value of DivisionDescription column.</summary>
		public void SetDivisionDescriptionNull()
		{
			this[_parent.DivisionDescriptionColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'InsertDate', mapped on field 'InsertDate' of view field 'Cost.InsertDate'.<br/><br/></summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of InsertDate column is null.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
			
		/// <summary>Write NULL in value of InsertDate column.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'InsertPersonId', mapped on field 'InsertPersonId' of view field 'Cost.InsertPersonId'.<br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			// The audit person ids read 0 when null, so 0 does not prove that a person was
			// recorded.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of InsertPersonId column is null.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
			
		/// <summary>Write NULL in value of InsertPersonId column.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'UpdateDate', mapped on field 'UpdateDate' of view field 'Cost.UpdateDate'.<br/><br/></summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of UpdateDate column is null.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
			
		/// <summary>Write NULL in value of UpdateDate column.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'UpdatePersonId', mapped on field 'UpdatePersonId' of view field 'Cost.UpdatePersonId'.<br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of UpdatePersonId column is null.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
			
		/// <summary>Write NULL in value of UpdatePersonId column.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
