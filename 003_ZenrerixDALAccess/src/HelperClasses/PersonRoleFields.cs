///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
// Templates vendor: Solutions Design.
//////////////////////////////////////////////////////////////

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PersonRoleEntity</summary>
	public class PersonRoleFields
	{
		/// <summary>Creates a new PersonRoleEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// PersonRole lists no Id field, so rows are identified by the PersonId and RoleId
			// pair. Filters meant to pick a single row should use both.
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PersonRoleEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PersonRoleEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			// This one and RoleId are the only non-audit fields this class exposes.
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.PersonId);}
		}
		/// <summary>Creates a new PersonRoleEntity.RoleId field instance</summary>
		public static EntityField2 RoleId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.RoleId);}
		}
		/// <summary>Creates a new PersonRoleEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PersonRoleEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonRoleFieldIndex.UpdatePersonId);}
		}
	}
}
