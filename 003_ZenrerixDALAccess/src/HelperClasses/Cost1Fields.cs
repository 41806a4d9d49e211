///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Cost1Entity</summary>
	public class Cost1Fields
	{
		/// <summary>Creates a new Cost1Entity.CostKindId field instance</summary>
		public static EntityField2 CostKindId
		{
			// The factory looks the field up by its enum index, so the index must stay in step
			// with the entity's field definitions; a mismatch yields the wrong column or a failed
			// lookup.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.CostKindId);}
		}

		/// <summary>Creates a new Cost1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// A new field instance is returned on every read, so expressions built from it never
			// share state with other predicates or sort clauses.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Amount);}
		}
		/// <summary>Creates a new Cost1Entity.CostDate field instance</summary>
		public static EntityField2 CostDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.CostDate);}
		}
		/// <summary>Creates a new Cost1Entity.StartDate field instance</summary>
		public static EntityField2 StartDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.StartDate);}
		}
		/// <summary>Creates a new Cost1Entity.FinishDate field instance</summary>
		public static EntityField2 FinishDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.FinishDate);}
		}
		/// <summary>Creates a new Cost1Entity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Comment);}
		}
		/// <summary>Creates a new Cost1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Id);}
		}
		/// <summary>Creates a new Cost1Entity.AccountId_ field instance</summary>
		public static EntityField2 AccountId_
		{
			// The trailing underscore is part of the index name and must match the enum member
			// exactly; renaming one side alone breaks compilation.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.AccountId_);}
		}
		/// <summary>Creates a new Cost1Entity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.GroupId);}
		}
		/// <summary>Creates a new Cost1Entity.GroupUsage field instance</summary>
		public static EntityField2 GroupUsage
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.GroupUsage);}
		}
		/// <summary>Creates a new Cost1Entity.Paid field instance</summary>
		public static EntityField2 Paid
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Paid);}
		}
		/// <summary>Creates a new Cost1Entity.PaidDate field instance</summary>
		public static EntityField2 PaidDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.PaidDate);}
		}
		/// <summary>Creates a new Cost1Entity.MoneyT field instance</summary>
		public static EntityField2 MoneyT
		{
			// MoneyT is passed through under its own name; the accessor adds no conversion to the
			// stored value.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.MoneyT);}
		}
		/// <summary>Creates a new Cost1Entity.Contractor field instance</summary>
		public static EntityField2 Contractor
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Contractor);}
		}
		/// <summary>Creates a new Cost1Entity.ProjectId field instance</summary>
		public static EntityField2 ProjectId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.ProjectId);}
		}
		/// <summary>Creates a new Cost1Entity.Subscription field instance</summary>
		public static EntityField2 Subscription
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Subscription);}
		}
		/// <summary>Creates a new Cost1Entity.ConsumptionAmount field instance</summary>
		public static EntityField2 ConsumptionAmount
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.ConsumptionAmount);}
		}
		/// <summary>Creates a new Cost1Entity.Branch field instance</summary>
		public static EntityField2 Branch
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Branch);}
		}
		/// <summary>Creates a new Cost1Entity.ContractId field instance</summary>
		public static EntityField2 ContractId
		{
			// ContractId lets cost queries filter by the contract they belong to.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.ContractId);}
		}
		/// <summary>Creates a new Cost1Entity.Divided field instance</summary>
		public static EntityField2 Divided
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.Divided);}
		}
		/// <summary>Creates a new Cost1Entity.DivisionDate field instance</summary>
		public static EntityField2 DivisionDate
		{
			// Divided, DivisionDate, DividedBySystem and DivisionDescription are separate columns,
			// so a filter on one does not constrain the others.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.DivisionDate);}
		}
		/// <summary>Creates a new Cost1Entity.DividedBySystem field instance</summary>
		public static EntityField2 DividedBySystem
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.DividedBySystem);}
		}
		/// <summary>Creates a new Cost1Entity.DivisionDescription field instance</summary>
		public static EntityField2 DivisionDescription
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.DivisionDescription);}
		}
		/// <summary>Creates a new Cost1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// The four audit fields that close this class recur in every class here, which lets
			// the same insert or update filter be written against each entity.
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new Cost1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new Cost1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new Cost1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Cost1FieldIndex.UpdatePersonId);}
		}
	}
}
