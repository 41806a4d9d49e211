using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ResidenceRecordEntity</summary>
	public class ResidenceRecordFields
	{
		/// <summary>Creates a new ResidenceRecordEntity.ChangeDate field instance</summary>
		public static EntityField2 ChangeDate
		{
			// Each get returns a fresh field from the factory, so setting an alias on it for one
			// query leaves other queries unchanged.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.ChangeDate);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.Id);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.PersonCount field instance</summary>
		public static EntityField2 PersonCount
		{
			// PersonCount is read from its column only; no range or minimum is enforced here.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.PersonCount);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.PersonId);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.PersonUnitId);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.StatusId field instance</summary>
		public static EntityField2 StatusId
		{
			// StatusId is the field to use when joining to or filtering by
			// ResidenceStatuEntity.Id.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.StatusId);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.UnitIdnew field instance</summary>
		public static EntityField2 UnitIdnew
		{
			// UnitIdnew follows the ResidenceRecordFieldIndex member name exactly, as in
			// RecurringDueFields.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.UnitIdnew);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new ResidenceRecordEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceRecordFieldIndex.UpdatePersonId);; }
		}
	}
}
