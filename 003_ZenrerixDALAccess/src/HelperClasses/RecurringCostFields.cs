using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecurringCostEntity</summary>
	public class RecurringCostFields
	{
		/// <summary>Creates a new RecurringCostEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// Every call creates a new field through the factory, so changes a caller makes to the
			// returned object stay local to that query.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.Amount);; }
		}
				/// <summary>Creates a new RecurringCostEntity.BankAccount field instance</summary>
		public static EntityField2 BankAccount_
		{
			// BankAccount_ keeps its underscore to match RecurringCostFieldIndex.BankAccount_; the
			// property and the enum member must be renamed together.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.BankAccount_);; }
		}
				/// <summary>Creates a new RecurringCostEntity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.Comment);; }
		}
				/// <summary>Creates a new RecurringCostEntity.Contractor field instance</summary>
		public static EntityField2 Contractor
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.Contractor);; }
		}
				/// <summary>Creates a new RecurringCostEntity.CostKindId field instance</summary>
		public static EntityField2 CostKindId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.CostKindId);; }
		}
				/// <summary>Creates a new RecurringCostEntity.FromDate field instance</summary>
		public static EntityField2 FromDate
		{
			// FromDate and ToDate are independent fields, and nothing in this class makes FromDate
			// come before ToDate; range filters must state both bounds.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.FromDate);; }
		}
				/// <summary>Creates a new RecurringCostEntity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			// GroupId here has no underscore, unlike GroupId_ in RecMoneyFields, because each name
			// follows its own entity's index enum.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.GroupId);; }
		}
				/// <summary>Creates a new RecurringCostEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.Id);; }
		}
				/// <summary>Creates a new RecurringCostEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new RecurringCostEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new RecurringCostEntity.ProjectId field instance</summary>
		public static EntityField2 ProjectId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.ProjectId);; }
		}
				/// <summary>Creates a new RecurringCostEntity.ToDate field instance</summary>
		public static EntityField2 ToDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.ToDate);; }
		}
				/// <summary>Creates a new RecurringCostEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new RecurringCostEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringCostFieldIndex.UpdatePersonId);; }
		}
	}
}
