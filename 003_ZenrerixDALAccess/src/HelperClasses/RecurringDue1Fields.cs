using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecurringDue1Entity</summary>
	public class RecurringDue1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read returns a fresh field from the factory, so configuring one instance never
			// affects the others.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Amount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.Amount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Comments' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comments
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.Comments);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.PersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PersonUnitId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.PersonUnitId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'FromDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FromDate
		{
			// FromDate and ToDate come from separate factory calls, so a date-range filter must
			// combine two predicates.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.FromDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ToDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ToDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.ToDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'AdditionalTitle' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AdditionalTitle
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.AdditionalTitle);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UnitIdnew' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// The name UnitIdnew must match the RecurringDue1FieldIndex member exactly, because
			// the factory resolves the column from that index.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.UnitIdnew);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'DuesKindId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.DuesKindId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'GroupId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.GroupId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.InsertDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertPersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdateDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdatePersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// The cast to EntityField2 throws at run time if the factory returns a different field
			// type for this index.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecurringDue1FieldIndex.UpdatePersonId);}
		}
	}
}
