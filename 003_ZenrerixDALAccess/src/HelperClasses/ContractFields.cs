using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractEntity</summary>
	public class ContractFields
	{
		/// <summary>Creates a new ContractEntity.Amount field instance</summary>
		public static EntityField2 Amount 
		{
			// Every property returns a fresh EntityField2, so setting an alias or an expression on
			// one result does not change the column used elsewhere.
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.Amount);}
		}

		/// <summary>Creates a new ContractEntity.ContractorId field instance</summary>
		public static EntityField2 ContractorId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.ContractorId);}
		}

		/// <summary>Creates a new ContractEntity.ContractTypeId field instance</summary>
		public static EntityField2 ContractTypeId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.ContractTypeId);}
		}

		/// <summary>Creates a new ContractEntity.EndDate field instance</summary>
		public static EntityField2 EndDate 
		{
			// StartDate and EndDate are separate instances, so a date-range predicate can use both
			// in one filter.
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.EndDate);}
		}

		/// <summary>Creates a new ContractEntity.HaveReminder field instance</summary>
		public static EntityField2 HaveReminder 
		{
			// This class and ContractTypeFields each have a HaveReminder; each getter uses its own
			// entity's index enum, so the two fields stay bound to their own entities.
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.HaveReminder);}
		}

		/// <summary>Creates a new ContractEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.Id);}
		}

		/// <summary>Creates a new ContractEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new ContractEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new ContractEntity.PaymentsAmount field instance</summary>
		public static EntityField2 PaymentsAmount 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.PaymentsAmount);}
		}

		/// <summary>Creates a new ContractEntity.PaymentsNumber field instance</summary>
		public static EntityField2 PaymentsNumber 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.PaymentsNumber);}
		}

		/// <summary>Creates a new ContractEntity.PeriodicServicesDays field instance</summary>
		public static EntityField2 PeriodicServicesDays 
		{
			// PeriodicServicesDays is handed out like any other column; the getter does no range
			// check on the value.
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.PeriodicServicesDays);}
		}

		/// <summary>Creates a new ContractEntity.ProjectId field instance</summary>
		public static EntityField2 ProjectId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.ProjectId);}
		}

		/// <summary>Creates a new ContractEntity.StartDate field instance</summary>
		public static EntityField2 StartDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.StartDate);}
		}

		/// <summary>Creates a new ContractEntity.Title field instance</summary>
		public static EntityField2 Title 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.Title);}
		}

		/// <summary>Creates a new ContractEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new ContractEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
