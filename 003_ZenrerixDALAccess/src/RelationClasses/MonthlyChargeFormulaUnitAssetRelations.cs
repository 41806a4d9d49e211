using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.RelationClasses
{
	/// <summary>Implements the relations factory for the entity: MonthlyChargeFormulaUnitAsset. </summary>
	public partial class MonthlyChargeFormulaUnitAssetRelations
	{
		/// <summary>CTor</summary>
		public MonthlyChargeFormulaUnitAssetRelations()
		{
		}

		/// <summary>Gets all relations of the MonthlyChargeFormulaUnitAssetEntity as a list of IEntityRelation objects.</summary>
		/// <returns>a list of IEntityRelation objects</returns>
		public virtual List<IEntityRelation> GetAllRelations()
		{
			List<IEntityRelation> toReturn = new List<IEntityRelation>();
			return toReturn;
		}
	}
}
