using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DueEntity
	/// </summary>
	public class DueFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the AdditionalTitle field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AdditionalTitle { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.AdditionalTitle);}}
		/// <summary>Returns a new IEntityField2 object for the Amount field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.Amount);}}
		/// <summary>Returns a new IEntityField2 object for the Comments field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comments { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.Comments);}}
		/// <summary>Returns a new IEntityField2 object for the CostId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.CostId);}}
		/// <summary>Returns a new IEntityField2 object for the DuesDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.DuesDate);}}
		/// <summary>Returns a new IEntityField2 object for the DuesKindId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.DuesKindId);}}
		/// <summary>Returns a new IEntityField2 object for the GroupId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.GroupId);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the IsSystematic field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.IsSystematic);}}
		/// <summary>Returns a new IEntityField2 object for the NoPenalty field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NoPenalty { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.NoPenalty);}}
		/// <summary>Returns a new IEntityField2 object for the Paid field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Paid { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.Paid);}}
		/// <summary>Returns a new IEntityField2 object for the PaidAmount field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidAmount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.PaidAmount);}}
		/// <summary>Returns a new IEntityField2 object for the PaidDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.PaidDate);}}
		/// <summary>Returns a new IEntityField2 object for the PaymentDeadline field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentDeadline { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.PaymentDeadline);}}
		/// <summary>Returns a new IEntityField2 object for the PersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.PersonId);}}
		/// <summary>Returns a new IEntityField2 object for the PersonUnitId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.PersonUnitId);}}
		/// <summary>Returns a new IEntityField2 object for the Shared field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Shared { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.Shared);}}
		/// <summary>Returns a new IEntityField2 object for the UnitIdnew field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.UnitIdnew);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(DueFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
