using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for AccountTransferEntity instances</summary>
	[Serializable]
	public class AccountTransferEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.AccountTransferEntity>
	{
		/// <summary>CTor</summary>
		public AccountTransferEntityFactory() : base("AccountTransferEntity", EntityType.AccountTransferEntity, false)
		{
		}
	
		/// <summary>Create a new AccountTransferEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// Builds the transfer entity directly from the fields; false for isInHierarchy means
			// no subtype lookup applies.
			IEntity2 toReturn = new AccountTransferEntity(fields);
			return toReturn;
		}
	}
}
