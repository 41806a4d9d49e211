namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ContractEntity</summary>
	public class Contract1Fields
	{
		/// <summary>Creates a new Contract1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.Id);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'Title'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.Title);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'StartDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StartDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.StartDate);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'EndDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.EndDate);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'ContractTypeId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.ContractTypeId);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'ProjectId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ProjectId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.ProjectId);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'HaveReminder'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 HaveReminder { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.HaveReminder);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'ContractorId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractorId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.ContractorId);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'Amount'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.Amount);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'PaymentsNumber'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentsNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.PaymentsNumber);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'PaymentsAmount'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentsAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.PaymentsAmount);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'PeriodicServicesDays'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PeriodicServicesDays { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.PeriodicServicesDays);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.InsertDate);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new Contract1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Contract1FieldIndex.UpdatePersonId);}}
	}
}
