using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the ExtraTransactionEntity Entity</summary>
	public class ExtraTransactionFields
	{
		/// <summary>Returns a EntityField instance for the field: AccountId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId
		{
			// AccountId ties every transaction to one account. Balances come from sums over the
			// rows for that account.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.AccountId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CostId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.CostId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: DepositAmount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DepositAmount
		{
			// Deposits and withdrawals are kept in two separate fields, DepositAmount and
			// WithdrawAmount, rather than as one signed amount. A net figure is DepositAmount
			// minus WithdrawAmount, for example 500 - 200 = 300.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.DepositAmount);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Description</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.Description);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Id</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.Id);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.InsertDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertPersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.InsertPersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: RecMoneyId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecMoneyId
		{
			// RecMoneyId and CostId are separate links, so a transaction can be traced back
			// through either one.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.RecMoneyId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: TransDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TransDate
		{
			// TransDate is separate from InsertDate. Filter by TransDate to get the transaction's
			// own date and by InsertDate to get when the row was entered.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.TransDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdateDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.UpdateDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdatePersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.UpdatePersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: WithdrawAmount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 WithdrawAmount
		{
			// See DepositAmount for how the two amount fields combine into a net figure.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(ExtraTransactionFieldIndex.WithdrawAmount);	}
		}
		
	}
}
