using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity CostKindEntity
	/// </summary>
	public class CostKindFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the ContractorId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractorId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.ContractorId);}}
		/// <summary>Returns a new IEntityField2 object for the CostTypeId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.CostTypeId);}}
		/// <summary>Returns a new IEntityField2 object for the Group field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Group { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.Group);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the IsSystematic field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.IsSystematic);}}
		/// <summary>Returns a new IEntityField2 object for the Title field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.Title);}}
		/// <summary>Returns a new IEntityField2 object for the TopGroup field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TopGroup { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.TopGroup);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostKindFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
