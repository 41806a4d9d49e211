using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecurringCost1Entity</summary>
	public class RecurringCost1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Every access calls EntityFieldFactory.Create again, so caching a returned field is
			// needed before giving it an alias that later reads should keep.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'CostKindId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.CostKindId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Amount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.Amount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'FromDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FromDate
		{
			// FromDate and ToDate are independent field objects, so a range filter needs one
			// predicate on each.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.FromDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ToDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ToDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.ToDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Comment' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.Comment);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'BankAccount_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 BankAccount_
		{
			// The trailing underscore is part of the property and the RecurringCost1FieldIndex
			// member, so the two must stay identical.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.BankAccount_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'GroupId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.GroupId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Contractor' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Contractor
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.Contractor);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ProjectId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ProjectId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.ProjectId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.InsertDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertPersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdateDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdatePersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// The result is cast to EntityField2, which throws at run time if the factory yields
			// another field type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringCost1FieldIndex.UpdatePersonId);}
		}
	}
}
