using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity VirtualAccountForCostTypeAndKindEntity</summary>
	public class VirtualAccountForCostTypeAndKindFields
	{
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.Active field instance</summary>
		public static EntityField2 Active
		{
			// Every read calls the factory and returns a new field, so settings placed on one
			// instance never leak into another query.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.Active);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.CostKindId field instance</summary>
		public static EntityField2 CostKindId
		{
			// CostKindId and CostTypeId are separate fields; a filter on the pair needs both
			// predicates, since neither getter covers the other.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.CostKindId);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.CostTypeId field instance</summary>
		public static EntityField2 CostTypeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.CostTypeId);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// The cast to EntityField2 depends on the factory output for this index and fails at
			// run time if that output changes type.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.Id);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.UpdatePersonId);}
		}
		
		/// <summary>Creates a new VirtualAccountForCostTypeAndKindEntity.VirtualAccountId field instance</summary>
		public static EntityField2 VirtualAccountId
		{
			// VirtualAccountId is the column that ties each row here to a virtual account, so
			// joins from the virtual account side filter on this field.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForCostTypeAndKindFieldIndex.VirtualAccountId);}
		}
	}
}
