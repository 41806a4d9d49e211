using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: ExtraTransaction. </summary>
	public partial class ExtraTransactionRelations
	{
		/// <summary>CTor</summary>
		public ExtraTransactionRelations()
		{
		}

		/// <summary>Gets all relations of the ExtraTransactionEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
