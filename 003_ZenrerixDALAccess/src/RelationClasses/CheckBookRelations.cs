using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: CheckBook. </summary>
	public partial class CheckBookRelations
	{
		/// <summary>CTor</summary>
		public CheckBookRelations()
		{
		}

		/// <summary>Gets all relations of the CheckBookEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
