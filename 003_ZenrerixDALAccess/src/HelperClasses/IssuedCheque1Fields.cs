namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity IssuedChequeEntity</summary>
	public class IssuedCheque1Fields
	{
		/// <summary>Creates a new IssuedCheque1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// All fields here come from IssuedCheque1FieldIndex. The cast to EntityField2 throws
			// if the factory returns another field type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.Id);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.Number field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.Number);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.ChequeDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.ChequeDate);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount here is this entity's own column, not GuaranteeCheque1Fields.Amount or
			// GrantedLoan1Fields.Amount.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.Amount);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.VosoolDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 VosoolDate
		{
			// VosoolDate and ReturnBackDate are two separate date columns. A range on one does not
			// constrain the other.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.VosoolDate);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.ReturnBackDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnBackDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.ReturnBackDate);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.AccountId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AccountId
		{
			// AccountId shares its name with ExtraTransaction1Fields.AccountId but resolves
			// through a different index enum.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.AccountId);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.Comment);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.Ssid field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Ssid
		{
			// Ssid, DarVajh and CheckBookId are three separate indices, used exactly as spelled in
			// IssuedCheque1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.Ssid);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.DarVajh field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DarVajh
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.DarVajh);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.CheckBookId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CheckBookId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.CheckBookId);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The audit fields follow the same pattern as in the other helper classes, but they
			// point to this entity's columns.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new IssuedCheque1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IssuedCheque1FieldIndex.UpdatePersonId);}
		}
	}
}
