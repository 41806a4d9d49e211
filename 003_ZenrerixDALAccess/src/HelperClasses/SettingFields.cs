using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity SettingEntity</summary>
	public class SettingFields
	{
		/// <summary>Creates a new SettingEntity.GroupId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.GroupId_)); }
		}

		/// <summary>Creates a new SettingEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.Id)); }
		}

		/// <summary>Creates a new SettingEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new SettingEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new SettingEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new SettingEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.UpdatePersonId)); }
		}

		/// <summary>Creates a new SettingEntity.Variable field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Variable
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.Variable)); }
		}

		/// <summary>Creates a new SettingEntity.Vvalue field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Vvalue
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SettingFieldIndex.Vvalue)); }
		}
	}
}
