namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CallEntity</summary>
	public class Call1Fields
	{
		/// <summary>Creates a new Call1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.Id);}}
		/// <summary>Creates a new Call1Fields Field instance for field 'PersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.PersonId);}}
		/// <summary>Creates a new Call1Fields Field instance for field 'CallDateTime'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CallDateTime { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.CallDateTime);}}
		/// <summary>Creates a new Call1Fields Field instance for field 'Number'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.Number);}}
		/// <summary>Creates a new Call1Fields Field instance for field 'Answered'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Answered { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.Answered);}}
		/// <summary>Creates a new Call1Fields Field instance for field 'Note'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Note { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Call1FieldIndex.Note);}}
	}
}
