///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractType1Entity</summary>
	public class ContractType1Fields
	{
		/// <summary>Creates a new ContractType1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each access builds a fresh field object through the factory, so callers may alter
			// alias or aggregate settings on it without affecting other queries that read the same
			// property.
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.Id);}
		}
		/// <summary>Creates a new ContractType1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			// The cast to EntityField2 relies on the factory returning the adapter-style field
			// type for this index.
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.Title);}
		}
		/// <summary>Creates a new ContractType1Entity.Mandatory field instance</summary>
		public static EntityField2 Mandatory
		{
			// Mandatory and HaveReminder are exposed like any other column; any meaning of their
			// values is decided by the callers that filter on them.
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.Mandatory);}
		}
		/// <summary>Creates a new ContractType1Entity.HaveReminder field instance</summary>
		public static EntityField2 HaveReminder
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.HaveReminder);}
		}
		/// <summary>Creates a new ContractType1Entity.CostKindId field instance</summary>
		public static EntityField2 CostKindId
		{
			// CostKindId lets contract type queries join or filter against cost kind records by
			// key.
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.CostKindId);}
		}
		/// <summary>Creates a new ContractType1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ContractType1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ContractType1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ContractType1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ContractType1FieldIndex.UpdatePersonId);}
		}
	}
}
