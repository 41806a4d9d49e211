namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity VirtualAccountForDuesTypeAndKind1
	/// </summary>
	public class VirtualAccountForDuesTypeAndKind1Fields
	{
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// A fresh field per read means an alias set for a self join on this link entity stays
			// on that one instance only.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.Id))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 Active field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Active is a field on the link itself, apart from VirtualAccount1.Active, so a query
			// that wants only live links may need to filter on both.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.Active))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 VirtualAccountId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 VirtualAccountId
		{
			// VirtualAccountId is the field that joins this link to VirtualAccount1; pairing it
			// with VirtualAccount1Fields.Id gives the join predicate.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.VirtualAccountId))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 DuesTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId
		{
			// DuesTypeId and DuesKindId take the places CostTypeId and CostKindId hold in the cost
			// link, so code written for one link must swap these names when moved to the other.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.DuesTypeId))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 DuesKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId
		{
			// A missing DuesKindId member in the index enum would break the build rather than fail
			// at run time, because the index is an enum value and not a string.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.DuesKindId))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.InsertDate))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.InsertPersonId))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.UpdateDate))); }
		}

		/// <summary>Creates a new VirtualAccountForDuesTypeAndKind1 UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKind1FieldIndex.UpdatePersonId))); }
		}
	}
}
