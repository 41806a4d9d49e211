using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DiscountEntity
	/// </summary>
	public class DiscountFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the Amount field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.Amount);}}
		/// <summary>Returns a new IEntityField2 object for the Canceled field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Canceled { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.Canceled);}}
		/// <summary>Returns a new IEntityField2 object for the Comment field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.Comment);}}
		/// <summary>Returns a new IEntityField2 object for the DuesId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.DuesId);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the IsSystematic field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.IsSystematic);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DiscountFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
