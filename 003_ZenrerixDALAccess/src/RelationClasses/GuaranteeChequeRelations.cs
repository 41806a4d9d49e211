using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: GuaranteeCheque. </summary>
	public partial class GuaranteeChequeRelations
	{
		/// <summary>CTor</summary>
		public GuaranteeChequeRelations()
		{
		}

		/// <summary>Gets all relations of the GuaranteeChequeEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
