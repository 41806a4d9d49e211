using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity CostTypeEntity
	/// </summary>
	public class CostTypeFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the Title field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.Title);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CostTypeFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
