///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
// Templates vendor: Solutions Design.
//////////////////////////////////////////////////////////////

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ReceivedLoanEntity</summary>
	public class ReceivedLoanFields
	{
		/// <summary>Creates a new ReceivedLoanEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// The loan Amount and ReturnedAmount are separate fields. Any outstanding balance has
			// to be computed in the query or by the caller, for example 1000 minus 400 gives 600.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.Amount);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.CostId field instance</summary>
		public static EntityField2 CostId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.CostId);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.Description);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.DuesId);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.Id);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.LoanDate field instance</summary>
		public static EntityField2 LoanDate
		{
			// LoanDate is separate from the InsertDate audit field, so sorting by one can give a
			// different order than sorting by the other.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.LoanDate);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.PersonId);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.ReturnedAmount field instance</summary>
		public static EntityField2 ReturnedAmount
		{
			// A new instance is created on every read, like every other getter in these classes.
			// Cache the result locally if one query uses it many times.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.ReturnedAmount);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ReceivedLoanEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedLoanFieldIndex.UpdatePersonId);}
		}
	}
}
