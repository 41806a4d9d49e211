using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for CoefficientStageEntity instances</summary>
	[Serializable]
	public class CoefficientStageEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.CoefficientStageEntity>
	{
		/// <summary>CTor</summary>
		public CoefficientStageEntityFactory() : base("CoefficientStageEntity", EntityType.CoefficientStageEntity, false)
		{
		}
	
		/// <summary>Create a new CoefficientStageEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The entity is built around the given fields; its factory passes false for
			// isInHierarchy.
			IEntity2 toReturn = new CoefficientStageEntity(fields);
			return toReturn;
		}
	}
}
