using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyDueEntity</summary>
	public class PenaltyDueFields
	{
		/// <summary>Creates a new PenaltyDueEntity.DuesDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesDate
		{
			// DuesDate and DuesId are stored on the penalty row itself, so the dues they refer to
			// can be filtered without a join.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.DuesDate)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.DuesId)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.DuesNotPaidAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesNotPaidAmount
		{
			// DuesNotPaidAmount and PartialPenaltyAmount are independent columns; this class does
			// not derive one from the other.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.DuesNotPaidAmount)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.InsertDate)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.InsertPersonId)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.PartialPenaltyAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PartialPenaltyAmount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.PartialPenaltyAmount)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.PenaltyId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PenaltyId
		{
			// PenaltyId links the row to its penalty, and the same fresh-instance rule applies as
			// for every other accessor in this class.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.PenaltyId)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.UpdateDate)); }
		}

		/// <summary>Creates a new PenaltyDueEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(PenaltyDueFieldIndex.UpdatePersonId)); }
		}

	}
}
