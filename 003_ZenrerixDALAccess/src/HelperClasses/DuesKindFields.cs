using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DuesKindEntity
	/// </summary>
	public class DuesKindFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the DuesTypeId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.DuesTypeId);}}
		/// <summary>Returns a new IEntityField2 object for the Group field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Group { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.Group);}}
		/// <summary>Returns a new IEntityField2 object for the HavePenalty field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 HavePenalty { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.HavePenalty);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the IsSystematic field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.IsSystematic);}}
		/// <summary>Returns a new IEntityField2 object for the Title field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.Title);}}
		/// <summary>Returns a new IEntityField2 object for the TopGroup field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TopGroup { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.TopGroup);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DuesKindFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
