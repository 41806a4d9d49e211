using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for CostPriceRangeEntity instances</summary>
	[Serializable]
	public class CostPriceRangeEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.CostPriceRangeEntity>
	{
		/// <summary>CTor</summary>
		public CostPriceRangeEntityFactory() : base("CostPriceRangeEntity", EntityType.CostPriceRangeEntity, false)
		{
		}
	
		/// <summary>Create a new CostPriceRangeEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The price range entity is built from the given fields; its factory passes false for
			// isInHierarchy.
			IEntity2 toReturn = new CostPriceRangeEntity(fields);
			return toReturn;
		}
	}
}
