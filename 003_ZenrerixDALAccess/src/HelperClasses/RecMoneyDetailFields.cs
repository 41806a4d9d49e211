using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecMoneyDetailEntity</summary>
	public class RecMoneyDetailFields
	{
		/// <summary>Creates a new RecMoneyDetailEntity.BehalfOf field instance</summary>
		public static EntityField2 BehalfOf
		{
			// A fresh field is returned on every call, so two reads of BehalfOf give two separate
			// objects that can carry different aliases in one query.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.BehalfOf);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.DuesId);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.Id);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.IncomeId field instance</summary>
		public static EntityField2 IncomeId_
		{
			// IncomeId_ keeps its trailing underscore to match RecMoneyDetailFieldIndex.IncomeId_;
			// the two names must change together.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.IncomeId_);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.IsCanceled field instance</summary>
		public static EntityField2 IsCanceled
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.IsCanceled);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.MonthlyChargeId field instance</summary>
		public static EntityField2 MonthlyChargeId_
		{
			// MonthlyChargeId_ and OtherExpenseId_ use the same underscore form as their index
			// members, so keep any rename in step with the enum.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.MonthlyChargeId_);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.OtherExpenseId field instance</summary>
		public static EntityField2 OtherExpenseId_
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.OtherExpenseId_);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.PartialAmount field instance</summary>
		public static EntityField2 PartialAmount
		{
			// PartialAmount is a plain column accessor; nothing here ties its value to the Amount
			// of the related RecMoney row.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.PartialAmount);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.PayDate field instance</summary>
		public static EntityField2 PayDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.PayDate);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.RecMoneyId field instance</summary>
		public static EntityField2 RecMoneyId
		{
			// RecMoneyId is the field to filter on when loading the detail rows of one received
			// payment.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.RecMoneyId);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new RecMoneyDetailEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyDetailFieldIndex.UpdatePersonId);; }
		}
	}
}
