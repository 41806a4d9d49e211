using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RoleSectionAccessEntity</summary>
	public class RoleSectionAccessFields
	{
		/// <summary>Creates a new RoleSectionAccessEntity.AllowAdd field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowAdd
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.AllowAdd)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.AllowDelete field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowDelete
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.AllowDelete)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.AllowEdit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowEdit
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.AllowEdit)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.AllowView field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AllowView
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.AllowView)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.RoleId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoleId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.RoleId)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.SectionId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SectionId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.SectionId)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new RoleSectionAccessEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(RoleSectionAccessFieldIndex.UpdatePersonId)); }
		}
	}
}
