using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CostEntity</summary>
	public class CostFields
	{
		/// <summary>Creates a new CostEntity.AccountId_ field instance</summary>
		public static EntityField2 AccountId_ 
		{
			// The trailing underscore is part of the enum member's name, so this property and
			// CostFieldIndex.AccountId_ must keep the same spelling.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.AccountId_);}
		}

		/// <summary>Creates a new CostEntity.Amount field instance</summary>
		public static EntityField2 Amount 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Amount);}
		}

		/// <summary>Creates a new CostEntity.Branch field instance</summary>
		public static EntityField2 Branch 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Branch);}
		}

		/// <summary>Creates a new CostEntity.Comment field instance</summary>
		public static EntityField2 Comment 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Comment);}
		}

		/// <summary>Creates a new CostEntity.ConsumptionAmount field instance</summary>
		public static EntityField2 ConsumptionAmount 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.ConsumptionAmount);}
		}

		/// <summary>Creates a new CostEntity.ContractId field instance</summary>
		public static EntityField2 ContractId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.ContractId);}
		}

		/// <summary>Creates a new CostEntity.Contractor field instance</summary>
		public static EntityField2 Contractor 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Contractor);}
		}

		/// <summary>Creates a new CostEntity.CostDate field instance</summary>
		public static EntityField2 CostDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.CostDate);}
		}

		/// <summary>Creates a new CostEntity.CostKindId field instance</summary>
		public static EntityField2 CostKindId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.CostKindId);}
		}

		/// <summary>Creates a new CostEntity.Divided field instance</summary>
		public static EntityField2 Divided 
		{
			// Divided, DividedBySystem, DivisionDate and DivisionDescription are separate columns;
			// a query that needs more than one must combine them itself.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Divided);}
		}

		/// <summary>Creates a new CostEntity.DividedBySystem field instance</summary>
		public static EntityField2 DividedBySystem 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.DividedBySystem);}
		}

		/// <summary>Creates a new CostEntity.DivisionDate field instance</summary>
		public static EntityField2 DivisionDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.DivisionDate);}
		}

		/// <summary>Creates a new CostEntity.DivisionDescription field instance</summary>
		public static EntityField2 DivisionDescription 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.DivisionDescription);}
		}

		/// <summary>Creates a new CostEntity.FinishDate field instance</summary>
		public static EntityField2 FinishDate 
		{
			// StartDate and FinishDate are each built fresh, so a period filter can compare both
			// in one predicate without sharing an instance.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.FinishDate);}
		}

		/// <summary>Creates a new CostEntity.GroupId field instance</summary>
		public static EntityField2 GroupId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.GroupId);}
		}

		/// <summary>Creates a new CostEntity.GroupUsage field instance</summary>
		public static EntityField2 GroupUsage 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.GroupUsage);}
		}

		/// <summary>Creates a new CostEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Id);}
		}

		/// <summary>Creates a new CostEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new CostEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new CostEntity.MoneyT field instance</summary>
		public static EntityField2 MoneyT 
		{
			// MoneyT is used as the enum member is named; this class gives no meaning to it.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.MoneyT);}
		}

		/// <summary>Creates a new CostEntity.Paid field instance</summary>
		public static EntityField2 Paid 
		{
			// Paid and PaidDate are separate fields, so a query can filter on one and sort on the
			// other.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Paid);}
		}

		/// <summary>Creates a new CostEntity.PaidDate field instance</summary>
		public static EntityField2 PaidDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.PaidDate);}
		}

		/// <summary>Creates a new CostEntity.ProjectId field instance</summary>
		public static EntityField2 ProjectId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.ProjectId);}
		}

		/// <summary>Creates a new CostEntity.StartDate field instance</summary>
		public static EntityField2 StartDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.StartDate);}
		}

		/// <summary>Creates a new CostEntity.Subscription field instance</summary>
		public static EntityField2 Subscription 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.Subscription);}
		}

		/// <summary>Creates a new CostEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new CostEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			// Each getter here builds a new object from the factory; this class holds no state.
			get { return (EntityField2)EntityFieldFactory.Create(CostFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
