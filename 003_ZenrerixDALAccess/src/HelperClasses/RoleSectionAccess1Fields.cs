namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RoleSectionAccess's fields</summary>
	public class RoleSectionAccess1Fields
	{
		/// <summary>Creates a new RoleSectionAccess1Fields.SectionId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SectionId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.SectionId); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.RoleId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoleId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.RoleId); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.AllowView field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowView { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.AllowView); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.AllowEdit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowEdit { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.AllowEdit); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.AllowAdd field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowAdd { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.AllowAdd); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.AllowDelete field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowDelete { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.AllowDelete); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.InsertDate); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.InsertPersonId); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.UpdateDate); }}
		/// <summary>Creates a new RoleSectionAccess1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(RoleSectionAccess1FieldIndex.UpdatePersonId); }}
	}
}
