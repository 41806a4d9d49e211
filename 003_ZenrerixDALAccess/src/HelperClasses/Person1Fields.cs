namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Person1</summary>
	public class Person1Fields
	{
		/// <summary>Creates a new Person1Fields Class</summary>
		public Person1Fields()
		{
		}
		/// <summary>Gets the Id field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Id); }}
		/// <summary>Gets the Name field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Name); }}
		/// <summary>Gets the Mobile1 field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile1 { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Mobile1); }}
		/// <summary>Gets the CountPerson_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CountPerson_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.CountPerson_); }}
		/// <summary>Gets the Credit field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Credit { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Credit); }}
		/// <summary>Gets the IsOwner_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsOwner_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.IsOwner_); }}
		/// <summary>Gets the UnitId_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.UnitId_); }}
		/// <summary>Gets the GroupId_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.GroupId_); }}
		/// <summary>Gets the Active_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Active_); }}
		/// <summary>Gets the EntryDate_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EntryDate_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.EntryDate_); }}
		/// <summary>Gets the EndDate_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndDate_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.EndDate_); }}
		/// <summary>Gets the OwnerId_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OwnerId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.OwnerId_); }}
		/// <summary>Gets the UserName field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UserName { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.UserName); }}
		/// <summary>Gets the Password field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Password { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Password); }}
		/// <summary>Gets the RealState_ field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RealState_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.RealState_); }}
		/// <summary>Gets the Email field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Email { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Email); }}
		/// <summary>Gets the Phone field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Phone { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Phone); }}
		/// <summary>Gets the Mobile2 field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile2 { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Mobile2); }}
		/// <summary>Gets the EmergencyPhone field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyPhone { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.EmergencyPhone); }}
		/// <summary>Gets the EmergencyMobile field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyMobile { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.EmergencyMobile); }}
		/// <summary>Gets the EmergencyAddress field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyAddress { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.EmergencyAddress); }}
		/// <summary>Gets the MalekLivingAddress field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MalekLivingAddress { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.MalekLivingAddress); }}
		/// <summary>Gets the CodeMelli field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CodeMelli { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.CodeMelli); }}
		/// <summary>Gets the Job field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Job { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Job); }}
		/// <summary>Gets the ContractStartDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractStartDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.ContractStartDate); }}
		/// <summary>Gets the ContractEndDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractEndDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.ContractEndDate); }}
		/// <summary>Gets the Comment field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.Comment); }}
		/// <summary>Gets the BankAccount field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 BankAccount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.BankAccount); }}
		/// <summary>Gets the PersonCode field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonCode { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.PersonCode); }}
		/// <summary>Gets the InitialCredit field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InitialCredit { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.InitialCredit); }}
		/// <summary>Gets the InsertDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.InsertDate); }}
		/// <summary>Gets the InsertPersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.InsertPersonId); }}
		/// <summary>Gets the UpdateDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.UpdateDate); }}
		/// <summary>Gets the UpdatePersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)Person1FieldIndex.UpdatePersonId); }}
	}
}
