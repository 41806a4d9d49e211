using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractPeriodicServiceEntity</summary>
	public class ContractPeriodicServiceFields
	{
		/// <summary>Creates a new ContractPeriodicServiceEntity.ContractId field instance</summary>
		public static EntityField2 ContractId 
		{
			// ContractId is the column to filter on when fetching the periodic services of one
			// contract.
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.ContractId);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.Description field instance</summary>
		public static EntityField2 Description 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.Description);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.Id);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.ServiceDate field instance</summary>
		public static EntityField2 ServiceDate 
		{
			// Reading ServiceDate twice gives two objects, so lower and upper date bounds can be
			// built without sharing one instance.
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.ServiceDate);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new ContractPeriodicServiceEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractPeriodicServiceFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
