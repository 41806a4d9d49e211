///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
// Templates vendor: Solutions Design.
//////////////////////////////////////////////////////////////

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PersonAssetTypeEntity</summary>
	public class PersonAssetTypeFields
	{
		/// <summary>Creates a new PersonAssetTypeEntity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			// The getter is a static property with no cached state, so reading it twice gives two
			// separate instances. Compare fields by name and index, never by reference.
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.Comment);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// The value comes from the PersonAssetTypeFieldIndex enum. If the entity is
			// regenerated with reordered fields, the enum changes with it and this getter needs no
			// edit.
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.Id);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.Name field instance</summary>
		public static EntityField2 Name
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.Name);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PersonAssetTypeEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetTypeFieldIndex.UpdatePersonId);}
		}
	}
}
