using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for AccountEntity instances</summary>
	[Serializable]
	public class AccountEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.AccountEntity>
	{
		/// <summary>CTor</summary>
		public AccountEntityFactory() : base("AccountEntity", EntityType.AccountEntity, false)
		{
		}
	
		/// <summary>Create a new AccountEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The entity is built around the given fields object; this factory passes false for
			// isInHierarchy, so no subtype is chosen here.
			IEntity2 toReturn = new AccountEntity(fields);
			return toReturn;
		}
	}
}
