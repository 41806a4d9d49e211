namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExtraTransactionEntity</summary>
	public class ExtraTransaction1Fields
	{
		/// <summary>Creates a new ExtraTransaction1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The returned field belongs to ExtraTransaction1FieldIndex. Comparing it with a field
			// from another helper class means a join or relation has to be supplied in the query.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.Id);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.TransDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TransDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.TransDate);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.DepositAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DepositAmount
		{
			// DepositAmount and WithdrawAmount are two separate columns. A net amount for one row
			// is DepositAmount minus WithdrawAmount, for example 500 - 200 = 300, and that has to
			// be built in the query expression.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.DepositAmount);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.WithdrawAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 WithdrawAmount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.WithdrawAmount);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.AccountId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId
		{
			// AccountId is resolved through ExtraTransaction1FieldIndex, so it names this entity's
			// column, not IssuedCheque1Fields.AccountId, even though the name is the same.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.AccountId);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.Description);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.RecMoneyId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecMoneyId
		{
			// RecMoneyId and CostId are two separate indices on the same entity.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.RecMoneyId);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// CostId also appears in GrantedLoan1Fields and ExpenseUnitUsageHistory1Fields. Which
			// column is meant depends only on the index enum passed here.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.CostId);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ExtraTransaction1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExtraTransaction1FieldIndex.UpdatePersonId);}
		}
	}
}
