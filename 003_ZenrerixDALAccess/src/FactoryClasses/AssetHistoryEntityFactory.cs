using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for AssetHistoryEntity instances</summary>
	[Serializable]
	public class AssetHistoryEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.AssetHistoryEntity>
	{
		/// <summary>CTor</summary>
		public AssetHistoryEntityFactory() : base("AssetHistoryEntity", EntityType.AssetHistoryEntity, false)
		{
		}
	
		/// <summary>Create a new AssetHistoryEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The history entity is built from the given fields; its factory passes false for
			// isInHierarchy.
			IEntity2 toReturn = new AssetHistoryEntity(fields);
			return toReturn;
		}
	}
}
