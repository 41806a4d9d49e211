using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RoleEntity</summary>
	public class RoleFields
	{
		/// <summary>Creates a new RoleEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each access builds a new field object, so aliases or expressions set on it in one
			// query do not change the next.
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.Id);; }
		}
				/// <summary>Creates a new RoleEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new RoleEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new RoleEntity.RoleName field instance</summary>
		public static EntityField2 RoleName
		{
			// RoleName is a plain column accessor; this class enforces no uniqueness or case rule
			// on it.
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.RoleName);; }
		}
				/// <summary>Creates a new RoleEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new RoleEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RoleFieldIndex.UpdatePersonId);; }
		}
	}
}
