using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: UnitAssetChargeDetail. </summary>
	public partial class UnitAssetChargeDetailRelations
	{
		/// <summary>CTor</summary>
		public UnitAssetChargeDetailRelations()
		{
		}

		/// <summary>Gets all relations of the UnitAssetChargeDetailEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
