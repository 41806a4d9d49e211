namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity VirtualAccountForCostTypeAndKind1
	/// </summary>
	public class VirtualAccountForCostTypeAndKind1Fields
	{
		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// A fresh field per read means an alias set for a self join on this link entity stays
			// on that one instance only.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.Id))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 Active field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Active is a field on the link itself, apart from VirtualAccount1.Active, so a query
			// that wants only live links may need to filter on both.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.Active))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 VirtualAccountId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 VirtualAccountId
		{
			// VirtualAccountId is the field that joins this link to VirtualAccount1; pairing it
			// with VirtualAccount1Fields.Id gives the join predicate.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.VirtualAccountId))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 CostTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostTypeId
		{
			// CostTypeId and CostKindId sit beside VirtualAccountId, so one row ties a virtual
			// account to one pair of cost type and kind.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.CostTypeId))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 CostKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			// A missing CostKindIndex member would break the build rather than fail at run time,
			// because the index is an enum value and not a string.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.CostKindId))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.InsertDate))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.InsertPersonId))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.UpdateDate))); }
		}

		/// <summary>Creates a new VirtualAccountForCostTypeAndKind1 UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccountForCostTypeAndKind1FieldIndex.UpdatePersonId))); }
		}
	}
}
