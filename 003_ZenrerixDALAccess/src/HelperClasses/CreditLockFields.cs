using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity CreditLockEntity
	/// </summary>
	public class CreditLockFields
	{
		#region Class Property Declarations
		/// <summary>Returns a new IEntityField2 object for the Amount field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.Amount);}}
		/// <summary>Returns a new IEntityField2 object for the GroupId_ field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.GroupId_);}}
		/// <summary>Returns a new IEntityField2 object for the Id field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.Id);}}
		/// <summary>Returns a new IEntityField2 object for the InsertDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.InsertDate);}}
		/// <summary>Returns a new IEntityField2 object for the InsertPersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.InsertPersonId);}}
		/// <summary>Returns a new IEntityField2 object for the LockDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LockDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.LockDate);}}
		/// <summary>Returns a new IEntityField2 object for the LockType field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LockType { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.LockType);}}
		/// <summary>Returns a new IEntityField2 object for the PersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.PersonId);}}
		/// <summary>Returns a new IEntityField2 object for the PersonUnitId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.PersonUnitId);}}
		/// <summary>Returns a new IEntityField2 object for the UnitId_ field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_ { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UnitId_);}}
		/// <summary>Returns a new IEntityField2 object for the UnitIdnew field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UnitIdnew);}}
		/// <summary>Returns a new IEntityField2 object for the UnlockDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnlockDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UnlockDate);}}
		/// <summary>Returns a new IEntityField2 object for the UnlockReason field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnlockReason { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UnlockReason);}}
		/// <summary>Returns a new IEntityField2 object for the UpdateDate field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UpdateDate);}}
		/// <summary>Returns a new IEntityField2 object for the UpdatePersonId field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(CreditLockFieldIndex.UpdatePersonId);}}
		#endregion
	}
}
