namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractPeriodicServiceEntity</summary>
	public class ContractPeriodicService1Fields
	{
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.Id);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'ServiceDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ServiceDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.ServiceDate);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'Description'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.Description);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'ContractId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.ContractId);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.InsertDate);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new ContractPeriodicService1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ContractPeriodicService1FieldIndex.UpdatePersonId);}}
	}
}
