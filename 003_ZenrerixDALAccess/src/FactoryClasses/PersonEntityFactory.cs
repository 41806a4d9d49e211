using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for PersonEntity instances</summary>
	[Serializable]
	public class PersonEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.PersonEntity>
	{
		/// <summary>CTor</summary>
		public PersonEntityFactory() : base("PersonEntity", EntityType.PersonEntity, false)
		{
		}
	
		/// <summary>Create a new PersonEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			IEntity2 toReturn = new PersonEntity(fields);
			return toReturn;
		}
	}
}
