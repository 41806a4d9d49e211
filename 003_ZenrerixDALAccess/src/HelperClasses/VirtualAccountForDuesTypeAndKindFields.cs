using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity VirtualAccountForDuesTypeAndKindEntity</summary>
	public class VirtualAccountForDuesTypeAndKindFields
	{
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.Active field instance</summary>
		public static EntityField2 Active
		{
			// Every read calls the factory and returns a new field, so settings placed on one
			// instance never leak into another query.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.Active);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.DuesKindId field instance</summary>
		public static EntityField2 DuesKindId
		{
			// DuesKindId and DuesTypeId are separate fields; a filter on the pair needs both
			// predicates, since neither getter covers the other.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.DuesKindId);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.DuesTypeId field instance</summary>
		public static EntityField2 DuesTypeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.DuesTypeId);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// The cast to EntityField2 depends on the factory output for this index and fails at
			// run time if that output changes type.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.Id);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.UpdatePersonId);}
		}
		
		/// <summary>Creates a new VirtualAccountForDuesTypeAndKindEntity.VirtualAccountId field instance</summary>
		public static EntityField2 VirtualAccountId
		{
			// VirtualAccountId is the column that ties each row here to a virtual account, so
			// joins from the virtual account side filter on this field.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountForDuesTypeAndKindFieldIndex.VirtualAccountId);}
		}
	}
}
