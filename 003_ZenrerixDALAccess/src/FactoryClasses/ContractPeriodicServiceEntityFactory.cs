using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for ContractPeriodicServiceEntity instances</summary>
	[Serializable]
	public class ContractPeriodicServiceEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.ContractPeriodicServiceEntity>
	{
		/// <summary>CTor</summary>
		public ContractPeriodicServiceEntityFactory() : base("ContractPeriodicServiceEntity", EntityType.ContractPeriodicServiceEntity, false)
		{
		}
	
		/// <summary>Create a new ContractPeriodicServiceEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The periodic service entity is built from the given fields; its factory passes false
			// for isInHierarchy, so no subtype is chosen.
			IEntity2 toReturn = new ContractPeriodicServiceEntity(fields);
			return toReturn;
		}
	}
}
