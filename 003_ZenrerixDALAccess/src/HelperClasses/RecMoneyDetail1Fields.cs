using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecMoneyDetail1Entity</summary>
	public class RecMoneyDetail1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read creates a new field object through the factory, so changes made to one
			// returned instance stay local to that instance.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'RecMoneyId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecMoneyId
		{
			// This field and RecMoney1Fields.Id are separate objects from separate factories, so a
			// relation or join between them has to be built explicitly by the caller.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.RecMoneyId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'IncomeId_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeId_
		{
			// The underscore suffix belongs to both the property and RecMoneyDetail1FieldIndex, so
			// both must be renamed together.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.IncomeId_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'MonthlyChargeId_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MonthlyChargeId_
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.MonthlyChargeId_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'OtherExpenseId_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OtherExpenseId_
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.OtherExpenseId_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PartialAmount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PartialAmount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.PartialAmount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PayDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PayDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.PayDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'IsCanceled' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsCanceled
		{
			// This detail's flag is spelled IsCanceled, while the receipt's flag is IsCancel, so
			// code that filters both entities cannot share one property name.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.IsCanceled);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'BehalfOf' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 BehalfOf
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.BehalfOf);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'DuesId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.DuesId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.InsertDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertPersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdateDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdatePersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// The cast to EntityField2 fails at run time if the factory returns a different field
			// type for this index.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoneyDetail1FieldIndex.UpdatePersonId);}
		}
	}
}
