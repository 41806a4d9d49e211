using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: ReceivedLoan. </summary>
	public partial class ReceivedLoanRelations
	{
		/// <summary>CTor</summary>
		public ReceivedLoanRelations()
		{
		}

		/// <summary>Gets all relations of the ReceivedLoanEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
