using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity IssuedChequeEntity</summary>
	public class IssuedChequeFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field AccountId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId 
		{
			// All fields here come from IssuedChequeFieldIndex, even though the file name differs
			// from the class name. The cast to EntityField2 throws if the factory returns another
			// type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.AccountId);}
		}

		/// <summary>Gets the EntityField2 object for the field Amount.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.Amount);}
		}

		/// <summary>Gets the EntityField2 object for the field CheckBookId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CheckBookId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.CheckBookId);}
		}

		/// <summary>Gets the EntityField2 object for the field ChequeDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.ChequeDate);}
		}

		/// <summary>Gets the EntityField2 object for the field Comment.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.Comment);}
		}

		/// <summary>Gets the EntityField2 object for the field DarVajh.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DarVajh 
		{
			// DarVajh is used as it stands. The property name must match its
			// IssuedChequeFieldIndex member.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.DarVajh);}
		}

		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.InsertDate);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertPersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.InsertPersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field Number.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.Number);}
		}

		/// <summary>Gets the EntityField2 object for the field ReturnBackDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnBackDate 
		{
			// ReturnBackDate, ChequeDate and VosoolDate are three distinct fields. Sorting on one
			// does not order by the others.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.ReturnBackDate);}
		}

		/// <summary>Gets the EntityField2 object for the field Ssid.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Ssid 
		{
			// Ssid is built from IssuedChequeFieldIndex.Ssid like the other members. This class
			// adds no handling of its own for it.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.Ssid);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdateDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.UpdateDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdatePersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.UpdatePersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field VosoolDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 VosoolDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IssuedChequeFieldIndex.VosoolDate);}
		}
		#endregion
	}
}
