namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyProfileForDuesTypeAndKindInGroup1</summary>
	public class PenaltyProfileForDuesTypeAndKindInGroup1Fields
	{
		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroup1Fields Class</summary>
		public PenaltyProfileForDuesTypeAndKindInGroup1Fields()
		{
		}
		/// <summary>Gets the Id field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.Id); }}
		/// <summary>Gets the Active field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.Active); }}
		/// <summary>Gets the PenaltyProfileId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PenaltyProfileId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.PenaltyProfileId); }}
		/// <summary>Gets the DuesTypeId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.DuesTypeId); }}
		/// <summary>Gets the DuesKindId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.DuesKindId); }}
		/// <summary>Gets the GroupId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.GroupId); }}
		/// <summary>Gets the InsertDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.InsertDate); }}
		/// <summary>Gets the InsertPersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.InsertPersonId); }}
		/// <summary>Gets the UpdateDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.UpdateDate); }}
		/// <summary>Gets the UpdatePersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.UpdatePersonId); }}
	}
}
