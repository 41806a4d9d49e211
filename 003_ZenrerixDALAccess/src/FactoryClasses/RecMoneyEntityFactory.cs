using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for RecMoneyEntity instances</summary>
	[Serializable]
	public class RecMoneyEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.RecMoneyEntity>
	{
		/// <summary>CTor</summary>
		public RecMoneyEntityFactory() : base("RecMoneyEntity", EntityType.RecMoneyEntity, false)
		{
		}
	
		/// <summary>Create a new RecMoneyEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			IEntity2 toReturn = new RecMoneyEntity(fields);
			return toReturn;
		}
	}
}
