///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CreditLock1Entity</summary>
	public class CreditLock1Fields
	{
		/// <summary>Creates a new CreditLock1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each getter creates a fresh EntityField2 from the CreditLock1 field index, so
			// callers can modify it per query without side effects.
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.Id);}
		}
		/// <summary>Creates a new CreditLock1Entity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.PersonId);}
		}
		/// <summary>Creates a new CreditLock1Entity.GroupId_ field instance</summary>
		public static EntityField2 GroupId_
		{
			// GroupId_ and UnitId_ keep their trailing underscores from the index enum; both names
			// must change together.
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.GroupId_);}
		}
		/// <summary>Creates a new CreditLock1Entity.UnitId_ field instance</summary>
		public static EntityField2 UnitId_
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UnitId_);}
		}
		/// <summary>Creates a new CreditLock1Entity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId
		{
			// PersonUnitId and UnitIdnew are distinct columns from UnitId_; choose the one that
			// the query's join actually targets.
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.PersonUnitId);}
		}
		/// <summary>Creates a new CreditLock1Entity.LockType field instance</summary>
		public static EntityField2 LockType
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.LockType);}
		}
		/// <summary>Creates a new CreditLock1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.Amount);}
		}
		/// <summary>Creates a new CreditLock1Entity.LockDate field instance</summary>
		public static EntityField2 LockDate
		{
			// LockDate and UnlockDate are separate fields; determining whether a lock is currently
			// active requires testing both in the query.
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.LockDate);}
		}
		/// <summary>Creates a new CreditLock1Entity.UnlockDate field instance</summary>
		public static EntityField2 UnlockDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UnlockDate);}
		}
		/// <summary>Creates a new CreditLock1Entity.UnlockReason field instance</summary>
		public static EntityField2 UnlockReason
		{
			// UnlockReason is returned as a plain column, with no link to UnlockDate enforced
			// here.
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UnlockReason);}
		}
		/// <summary>Creates a new CreditLock1Entity.UnitIdnew field instance</summary>
		public static EntityField2 UnitIdnew
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UnitIdnew);}
		}
		/// <summary>Creates a new CreditLock1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new CreditLock1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new CreditLock1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new CreditLock1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CreditLock1FieldIndex.UpdatePersonId);}
		}
	}
}
