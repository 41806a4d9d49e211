using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: ExpenseUnitUsageHistory. </summary>
	public partial class ExpenseUnitUsageHistoryRelations
	{
		/// <summary>CTor</summary>
		public ExpenseUnitUsageHistoryRelations()
		{
		}

		/// <summary>Gets all relations of the ExpenseUnitUsageHistoryEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
