namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity GuaranteeChequeEntity</summary>
	public class GuaranteeCheque1Fields
	{
		/// <summary>Creates a new GuaranteeCheque1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Every property here passes a GuaranteeCheque1FieldIndex member. The Id on
			// IssuedCheque1Fields is a different column despite the same name.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Id);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Number field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number
		{
			// Number has the same name as IssuedCheque1Fields.Number but a different index enum,
			// so the two fields never refer to one column.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Number);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Bank field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Bank
		{
			// Bank, Branch and Owner are three separate fields. A match on the full cheque source
			// needs a predicate on each.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Bank);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Branch field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Branch
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Branch);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Owner field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Owner
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Owner);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.ChequeDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeDate
		{
			// ChequeDate, ReturnDate and ReceivedDate are three distinct date columns. A date
			// range written against one does not filter the others.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.ChequeDate);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Amount);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.ReturnDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.ReturnDate);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.ReceivedDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReceivedDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.ReceivedDate);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.Description);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			// PersonId is separate from InsertPersonId and UpdatePersonId on the same entity.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.PersonId);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new GuaranteeCheque1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(GuaranteeCheque1FieldIndex.UpdatePersonId);}
		}
	}
}
