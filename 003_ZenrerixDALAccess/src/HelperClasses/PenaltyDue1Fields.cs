using System.Data.SqlTypes;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyDue1Entity</summary>
	public class PenaltyDue1Fields
	{
		/// <summary>Creates a new PenaltyDue1Entity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			// There is no Id property here; DuesId and PenaltyId are the fields that let a query
			// tie rows to a dues entry and a penalty.
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.DuesId);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.PenaltyId field instance</summary>
		public static EntityField2 PenaltyId
		{
			// PenaltyId joined with DuesId is how a query fetches one penalty's row for a given
			// dues entry.
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.PenaltyId);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.DuesNotPaidAmount field instance</summary>
		public static EntityField2 DuesNotPaidAmount
		{
			// DuesNotPaidAmount and DuesDate are columns of this row, so reading them does not
			// require a join to the dues table.
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.DuesNotPaidAmount);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.DuesDate field instance</summary>
		public static EntityField2 DuesDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.DuesDate);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.PartialPenaltyAmount field instance</summary>
		public static EntityField2 PartialPenaltyAmount
		{
			// PartialPenaltyAmount is its own stored column, so queries read the value as saved
			// rather than working it out.
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.PartialPenaltyAmount);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PenaltyDue1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PenaltyDue1FieldIndex.UpdatePersonId);}
		}
	}
}
