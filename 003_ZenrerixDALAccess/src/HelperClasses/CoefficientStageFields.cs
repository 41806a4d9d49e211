using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CoefficientStageEntity</summary>
	public class CoefficientStageFields
	{
		/// <summary>Creates a new CoefficientStageEntity.GroupId field instance</summary>
		public static EntityField2 GroupId 
		{
			// A new object is created on each read, so two calls never hand back the same instance
			// and a change to one is not seen through the other.
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.GroupId);}
		}

		/// <summary>Creates a new CoefficientStageEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new CoefficientStageEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new CoefficientStageEntity.StageNo field instance</summary>
		public static EntityField2 StageNo 
		{
			// StageNo and StageValue are separate fields, so a query can sort by one and filter by
			// the other.
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.StageNo);}
		}

		/// <summary>Creates a new CoefficientStageEntity.StageValue field instance</summary>
		public static EntityField2 StageValue 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.StageValue);}
		}

		/// <summary>Creates a new CoefficientStageEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new CoefficientStageEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			// This class only creates field objects; it keeps no state between calls.
			get { return (EntityField2)EntityFieldFactory.Create(CoefficientStageFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
