using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecurringDueEntity</summary>
	public class RecurringDueFields
	{
		/// <summary>Creates a new RecurringDueEntity.AdditionalTitle field instance</summary>
		public static EntityField2 AdditionalTitle
		{
			// A new field object is made on each access, so aliases set on one returned instance
			// do not carry over to the next.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.AdditionalTitle);; }
		}
				/// <summary>Creates a new RecurringDueEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.Amount);; }
		}
				/// <summary>Creates a new RecurringDueEntity.Comments field instance</summary>
		public static EntityField2 Comments
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.Comments);; }
		}
				/// <summary>Creates a new RecurringDueEntity.DuesKindId field instance</summary>
		public static EntityField2 DuesKindId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.DuesKindId);; }
		}
				/// <summary>Creates a new RecurringDueEntity.FromDate field instance</summary>
		public static EntityField2 FromDate
		{
			// FromDate and ToDate are separate columns; no order between them is checked in this
			// class.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.FromDate);; }
		}
				/// <summary>Creates a new RecurringDueEntity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.GroupId);; }
		}
				/// <summary>Creates a new RecurringDueEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.Id);; }
		}
				/// <summary>Creates a new RecurringDueEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new RecurringDueEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new RecurringDueEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.PersonId);; }
		}
				/// <summary>Creates a new RecurringDueEntity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId
		{
			// PersonUnitId and UnitIdnew are distinct fields, so filtering on one does not
			// restrict the other.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.PersonUnitId);; }
		}
				/// <summary>Creates a new RecurringDueEntity.ToDate field instance</summary>
		public static EntityField2 ToDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.ToDate);; }
		}
				/// <summary>Creates a new RecurringDueEntity.UnitIdnew field instance</summary>
		public static EntityField2 UnitIdnew
		{
			// UnitIdnew is spelled exactly as the RecurringDueFieldIndex member; keep the two
			// names matched.
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.UnitIdnew);; }
		}
				/// <summary>Creates a new RecurringDueEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new RecurringDueEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecurringDueFieldIndex.UpdatePersonId);; }
		}
	}
}
