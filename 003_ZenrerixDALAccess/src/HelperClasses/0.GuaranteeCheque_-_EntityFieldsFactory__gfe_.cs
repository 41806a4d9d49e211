using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity GuaranteeChequeEntity</summary>
	public class GuaranteeChequeFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field Amount.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount 
		{
			// Amount also exists in IssuedChequeFields. This one is built from
			// GuaranteeChequeFieldIndex, so a filter made from it applies to the guarantee cheque
			// entity only.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Amount);}
		}

		/// <summary>Gets the EntityField2 object for the field Bank.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Bank 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Bank);}
		}

		/// <summary>Gets the EntityField2 object for the field Branch.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Branch 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Branch);}
		}

		/// <summary>Gets the EntityField2 object for the field ChequeDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeDate 
		{
			// ChequeDate, ReceivedDate and ReturnDate are separate fields. Filtering or sorting on
			// one does not touch the others.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.ChequeDate);}
		}

		/// <summary>Gets the EntityField2 object for the field Description.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Description);}
		}

		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			// The Id returned here comes from GuaranteeChequeFieldIndex.Id. It is not the Id of
			// IssuedChequeFields or any other class in this namespace, even though the property
			// name matches.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.InsertDate);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertPersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.InsertPersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field Number.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number 
		{
			// Number is built from GuaranteeChequeFieldIndex.Number. Comparing it with
			// IssuedChequeFields.Number in a query joins two different entities' columns.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Number);}
		}

		/// <summary>Gets the EntityField2 object for the field Owner.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Owner 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.Owner);}
		}

		/// <summary>Gets the EntityField2 object for the field PersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId 
		{
			// PersonId is a separate field from InsertPersonId and UpdatePersonId, each with its
			// own index value.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.PersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field ReceivedDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReceivedDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.ReceivedDate);}
		}

		/// <summary>Gets the EntityField2 object for the field ReturnDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.ReturnDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdateDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.UpdateDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdatePersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GuaranteeChequeFieldIndex.UpdatePersonId);}
		}
		#endregion
	}
}
