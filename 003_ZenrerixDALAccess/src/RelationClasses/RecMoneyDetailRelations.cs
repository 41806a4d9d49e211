using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: RecMoneyDetail. </summary>
	public partial class RecMoneyDetailRelations
	{
		/// <summary>CTor</summary>
		public RecMoneyDetailRelations()
		{
		}

		/// <summary>Gets all relations of the RecMoneyDetailEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
