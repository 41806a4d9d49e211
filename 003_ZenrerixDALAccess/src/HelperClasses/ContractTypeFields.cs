using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractTypeEntity</summary>
	public class ContractTypeFields
	{
		/// <summary>Creates a new ContractTypeEntity.CostKindId field instance</summary>
		public static EntityField2 CostKindId 
		{
			// The cast holds only because the factory is given a ContractTypeFieldIndex value; an
			// index from another entity would not map here.
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.CostKindId);}
		}

		/// <summary>Creates a new ContractTypeEntity.HaveReminder field instance</summary>
		public static EntityField2 HaveReminder 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.HaveReminder);}
		}

		/// <summary>Creates a new ContractTypeEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.Id);}
		}

		/// <summary>Creates a new ContractTypeEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new ContractTypeEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new ContractTypeEntity.Mandatory field instance</summary>
		public static EntityField2 Mandatory 
		{
			// Mandatory and HaveReminder are exposed as plain fields; this class gives no meaning
			// to their values.
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.Mandatory);}
		}

		/// <summary>Creates a new ContractTypeEntity.Title field instance</summary>
		public static EntityField2 Title 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.Title);}
		}

		/// <summary>Creates a new ContractTypeEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new ContractTypeEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractTypeFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
