namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Setting's fields</summary>
	public class Setting1Fields
	{
		/// <summary>Creates a new Setting1Fields.Variable field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Variable { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.Variable); }}
		/// <summary>Creates a new Setting1Fields.Vvalue field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Vvalue { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.Vvalue); }}
		/// <summary>Creates a new Setting1Fields.GroupId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.GroupId_); }}
		/// <summary>Creates a new Setting1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.Id); }}
		/// <summary>Creates a new Setting1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.InsertDate); }}
		/// <summary>Creates a new Setting1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.InsertPersonId); }}
		/// <summary>Creates a new Setting1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.UpdateDate); }}
		/// <summary>Creates a new Setting1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Setting1FieldIndex.UpdatePersonId); }}
	}
}
