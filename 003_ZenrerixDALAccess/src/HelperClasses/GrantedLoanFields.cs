using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Defines the EntityFields instances for the GrantedLoanEntity Entity</summary>
	public class GrantedLoanFields
	{
		/// <summary>Returns a EntityField instance for the field: Amount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount and ReturnedAmount are stored separately. The outstanding balance is Amount
			// minus ReturnedAmount, for example 1000 - 400 = 600.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.Amount);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: CostId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// A loan row refers to a CostId, a DuesId and a PersonId, so it can be filtered by any
			// of those three links.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.CostId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Description</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.Description);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: DuesId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.DuesId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: Id</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.Id);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.InsertDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: InsertPersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.InsertPersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: LoanDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LoanDate
		{
			// LoanDate is separate from InsertDate. Filter by LoanDate for the date the loan was
			// granted.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.LoanDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: PersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.PersonId);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: ReturnedAmount</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnedAmount
		{
			// ReturnedAmount is stored on the loan row itself rather than summed from separate
			// repayment rows.
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.ReturnedAmount);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdateDate</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.UpdateDate);	}
		}
		
		/// <summary>Returns a EntityField instance for the field: UpdatePersonId</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get {	return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)FactoryClasses.EntityFieldFactory.Create(GrantedLoanFieldIndex.UpdatePersonId);	}
		}
		
	}
}
