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
	/// <summary>Field Creation Class for entity PrePaymentEntity</summary>
	public class PrePaymentFields
	{
		/// <summary>Creates a new PrePaymentEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// Amount is returned as an untyped EntityField2. Comparison values passed in
			// predicates must match the column's database type, or the query can fail at
			// execution.
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.Amount);}
		}
		/// <summary>Creates a new PrePaymentEntity.CostId field instance</summary>
		public static EntityField2 CostId
		{
			// CostId and DuesId are both present on PrePayment. A filter on one ignores the other,
			// so records tied only to the other id are not excluded.
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.CostId);}
		}
		/// <summary>Creates a new PrePaymentEntity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.Description);}
		}
		/// <summary>Creates a new PrePaymentEntity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.DuesId);}
		}
		/// <summary>Creates a new PrePaymentEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.Id);}
		}
		/// <summary>Creates a new PrePaymentEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PrePaymentEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PrePaymentEntity.PaymentDate field instance</summary>
		public static EntityField2 PaymentDate
		{
			// PaymentDate is separate from the InsertDate audit field. Range filters on payments
			// should choose one of them deliberately.
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.PaymentDate);}
		}
		/// <summary>Creates a new PrePaymentEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.PersonId);}
		}
		/// <summary>Creates a new PrePaymentEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PrePaymentEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PrePaymentFieldIndex.UpdatePersonId);}
		}
	}
}
