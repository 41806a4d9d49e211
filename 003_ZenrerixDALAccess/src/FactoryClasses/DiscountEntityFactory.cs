using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for DiscountEntity instances</summary>
	[Serializable]
	public class DiscountEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.DiscountEntity>
	{
		/// <summary>CTor</summary>
		public DiscountEntityFactory() : base("DiscountEntity", EntityType.DiscountEntity, false)
		{
		}
	
		/// <summary>Create a new DiscountEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			// The discount entity is built from the given fields; its factory passes false for
			// isInHierarchy.
			IEntity2 toReturn = new DiscountEntity(fields);
			return toReturn;
		}
	}
}
