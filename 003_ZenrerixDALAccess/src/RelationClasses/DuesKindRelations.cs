using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: DuesKind. </summary>
	public partial class DuesKindRelations
	{
		/// <summary>CTor</summary>
		public DuesKindRelations()
		{
		}

		/// <summary>Gets all relations of the DuesKindEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
