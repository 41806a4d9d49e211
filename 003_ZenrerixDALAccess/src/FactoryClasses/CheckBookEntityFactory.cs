using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for CheckBookEntity instances</summary>
	[Serializable]
	public class CheckBookEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.CheckBookEntity>
	{
		/// <summary>CTor</summary>
		public CheckBookEntityFactory() : base("CheckBookEntity", EntityType.CheckBookEntity, false)
		{
		}
	
		/// <summary>Create a new CheckBookEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The entity is built around the given fields; its factory passes false for
			// isInHierarchy.
			IEntity2 toReturn = new CheckBookEntity(fields);
			return toReturn;
		}
	}
}
