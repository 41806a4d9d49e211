/*
 * Supplies EntityField2 instances for the seventeen fields of ExpensePaymentHistory1Entity exposed
 * here, so callers can build filters, sorts and projections against that entity with LLBLGen.
 * Every getter hands one ExpensePaymentHistory1FieldIndex value to EntityFieldFactory.Create and
 * casts the result to EntityField2. No getter reads another getter or any stored value. The class
 * keeps no state, so the members are independent and their call order does not matter.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExpensePaymentHistory1Entity</summary>
	public class ExpensePaymentHistory1Fields
	{
		/// <summary>Creates a new ExpensePaymentHistory1Entity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The cast is not checked at compile time. If the factory hands back another field
			// type, InvalidCastException is thrown on access, and a null from the factory reaches
			// the caller as null.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// This class stores nothing between reads, so each access of CostId depends only on
			// what the factory returns for that one index value.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.PayDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PayDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.PayDate);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Used as an operand, for example Amount > 0, EntityField2's operator overloads
			// produce a predicate object, not a bool, which a filter bucket can then take.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.PayKind field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PayKind
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.PayKind);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.ReferenceId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReferenceId
		{
			// The enum value passed is what picks the column, and the property name plays no part.
			// A renamed property still reads the same column, while a changed enum member changes
			// it.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.ReferenceId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.Comment);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.ChequeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.ChequeId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.AccountId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.AccountId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.RecMoneyId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecMoneyId
		{
			// This getter, like the others, only names the column and neither filters nor joins.
			// Combining it with other entities needs relations added by the caller.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.RecMoneyId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.AccountTransferId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountTransferId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.AccountTransferId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.TopId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TopId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.TopId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.ToCredit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ToCredit
		{
			// ToCredit is fetched the same way as every other field. The values it may hold are
			// decided by the entity's column type, not by anything in this getter.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.ToCredit);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// Adding a column means adding both a FieldIndex member and a getter like these, since
			// no getter here is generated at run time from the enum.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ExpensePaymentHistory1Entity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpensePaymentHistory1FieldIndex.UpdatePersonId);}
		}
	}
}
