using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: GrantedLoan. </summary>
	public partial class GrantedLoanRelations
	{
		/// <summary>CTor</summary>
		public GrantedLoanRelations()
		{
		}

		/// <summary>Gets all relations of the GrantedLoanEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
