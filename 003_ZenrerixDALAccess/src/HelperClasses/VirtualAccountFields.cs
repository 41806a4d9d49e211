using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity VirtualAccountEntity</summary>
	public class VirtualAccountFields
	{
		/// <summary>Creates a new VirtualAccountEntity.Active field instance</summary>
		public static EntityField2 Active
		{
			// A fresh instance comes back on every read, so a predicate that changes this field's
			// settings leaves later reads of Active unaffected.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.Active);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.Description);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.Id);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.InitialAmount field instance</summary>
		public static EntityField2 InitialAmount
		{
			// The factory chooses the field by the index value, so an index that names the wrong
			// column yields the wrong field here with no compile error.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.InitialAmount);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.Title field instance</summary>
		public static EntityField2 Title
		{
			// Keeping one field object per query matters because the getter never returns the same
			// instance twice.
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.Title);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new VirtualAccountEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(VirtualAccountFieldIndex.UpdatePersonId);}
		}
	}
}
