using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity AccountTransfer1Entity</summary>
	public class AccountTransfer1Fields
	{
		/// <summary>Creates a new AccountTransfer1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each read returns a separate field object; keep one per query when an alias or
			// expression is attached.
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.CostId field instance</summary>
		public static EntityField2 CostId
		{
			// CostId and DuesId are separate columns, and a query over both kinds of transfer must
			// test each one.
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.DuesId);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.SourceAccountId field instance</summary>
		public static EntityField2 SourceAccountId
		{
			// SourceAccountId and TargetAccountId come from distinct indexes; swapping the two
			// getters reverses the transfer direction in any filter without raising an error.
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.SourceAccountId);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.TargetAccountId field instance</summary>
		public static EntityField2 TargetAccountId
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.TargetAccountId);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.TransferDate field instance</summary>
		public static EntityField2 TransferDate
		{
			// TransferDate and TransferTime are separate fields, so a filter on a point in time
			// needs both.
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.TransferDate);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.TransferTime field instance</summary>
		public static EntityField2 TransferTime
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.TransferTime);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// The cast to EntityField2 depends on the factory output for this index and fails at
			// run time if that output changes type.
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new AccountTransfer1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(AccountTransfer1FieldIndex.UpdatePersonId);}
		}
	}
}
