using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity CostPriceRangeEntity
	/// </summary>
	public class CostPriceRangeFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the Amount field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.Amount);}}
		/// <summary>Returns a new IEntityField2 object for the CostKindId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.CostKindId);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the RangeFrom field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RangeFrom { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.RangeFrom);}}
		/// <summary>Returns a new IEntityField2 object for the RangeTo field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RangeTo { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.RangeTo);}}
		/// <summary>Returns a new IEntityField2 object for the SubtractionItem field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SubtractionItem { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.SubtractionItem);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostPriceRangeFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
