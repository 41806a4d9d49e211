namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity GrantedLoanEntity</summary>
	public class GrantedLoan1Fields
	{
		/// <summary>Creates a new GrantedLoan1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read goes through EntityFieldFactory.Create with a GrantedLoan1FieldIndex
			// member. The cast to EntityField2 fails at run time if the factory returns another
			// type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.Id);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount and ReturnedAmount are separate columns. An outstanding balance such as 1000
			// - 400 = 600 has to be expressed in the query, because no single field holds it.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.Amount);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.ReturnedAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnedAmount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.ReturnedAmount);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.LoanDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LoanDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.LoanDate);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.CostId);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			// DuesId and CostId are distinct indices, so a filter on one leaves the other
			// unconstrained.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.DuesId);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			// PersonId is this entity's own column. It is not the same as InsertPersonId or
			// UpdatePersonId below.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.PersonId);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.Description);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new GrantedLoan1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GrantedLoan1FieldIndex.UpdatePersonId);}
		}
	}
}
