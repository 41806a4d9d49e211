using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecMoney1Entity</summary>
	public class RecMoney1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Every read of this property calls the factory again, so each access gives a separate
			// field object. Setting an alias, an object alias or an expression on one instance
			// does not change the field returned by the next read. Keep a local reference when the
			// same configured field must appear in both a filter and a sort.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'FkUnitId_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 FkUnitId_
		{
			// The trailing underscore is part of the property name and the field index name, so
			// renaming one side alone stops the code from compiling.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.FkUnitId_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'RecDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.RecDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Amount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// The cast to EntityField2 throws InvalidCastException at run time if the factory
			// returns any other field type for this index.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.Amount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PayerId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PayerId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.PayerId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Comment' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.Comment);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ResidNo' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ResidNo
		{
			// The property name must match a member of RecMoney1FieldIndex, because the index
			// passed to the factory is what picks the mapped column, not the property name.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.ResidNo);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'IsCancel' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsCancel
		{
			// Comparing this field in a predicate uses whatever type the factory maps it to, so
			// the compared value must match that type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.IsCancel);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'GroupId_' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.GroupId_);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'AccountId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.AccountId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PayKind' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PayKind
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.PayKind);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ReferenceId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReferenceId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.ReferenceId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'OldCredit' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OldCredit
		{
			// Each value comes from a separate factory call, so comparing OldCredit with NewCredit
			// in one expression uses two distinct field objects.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.OldCredit);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'NewCredit' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NewCredit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.NewCredit);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ExtraPaid' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ExtraPaid
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.ExtraPaid);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'OnlineOrderId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OnlineOrderId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.OnlineOrderId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ChequeId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.ChequeId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'RemainingDuesAmount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RemainingDuesAmount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.RemainingDuesAmount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'RealReceivedDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RealReceivedDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.RealReceivedDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.InsertDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertPersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdateDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdatePersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.UpdatePersonId);}
		}
		
		/// <summary>Creates a new EntityField2 instance which maps onto the 'ManualPaymentId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ManualPaymentId
		{
			// New fields follow the same pattern: add the member to RecMoney1FieldIndex first,
			// then a property that passes that member to the factory.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RecMoney1FieldIndex.ManualPaymentId);}
		}

	}
}
