using SD.LLBLGen.Pro.ORMSupportClasses;
using System;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;
namespace Zenrerix.DALAccess.FactoryClasses
{ 
	/// <summary>Concrete factory for ExpenseUnitPortionBasedOnParameterEntity instances</summary>
	[Serializable]
	public class ExpenseUnitPortionBasedOnParameterEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.ExpenseUnitPortionBasedOnParameterEntity>
	{
		/// <summary>CTor</summary>
		public ExpenseUnitPortionBasedOnParameterEntityFactory() : base("ExpenseUnitPortionBasedOnParameterEntity", EntityType.ExpenseUnitPortionBasedOnParameterEntity, false)
		{
		}
	
		/// <summary>Create a new ExpenseUnitPortionBasedOnParameterEntity object using the passed in IEntityFields object, and if necessary, additional factories from related factory objects.</summary>
		/// <param name="fields">IEntityFields implementation with which the entity has to be initialized.</param>
		/// <returns>Requested entity.</returns>
		public override IEntity2 Create(IEntityFields2 fields)
		{
			IEntity2 toReturn = new ExpenseUnitPortionBasedOnParameterEntity(fields);
			return toReturn;
		}
	}
}
