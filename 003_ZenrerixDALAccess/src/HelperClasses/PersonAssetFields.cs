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
	/// <summary>Field Creation Class for entity PersonAssetEntity</summary>
	public class PersonAssetFields
	{
		/// <summary>Creates a new PersonAssetEntity.AssetTypeId field instance</summary>
		public static EntityField2 AssetTypeId
		{
			// Each read builds a new field object through EntityFieldFactory, so a caller may set
			// an alias or expression on it without changing the field that other queries get.
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.AssetTypeId);}
		}
		/// <summary>Creates a new PersonAssetEntity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			// The cast to EntityField2 assumes the factory returns the adapter-style field type. A
			// factory that hands back another field type would make this getter throw an
			// InvalidCastException.
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.Comment);}
		}
		/// <summary>Creates a new PersonAssetEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.Id);}
		}
		/// <summary>Creates a new PersonAssetEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PersonAssetEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PersonAssetEntity.Number field instance</summary>
		public static EntityField2 Number
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.Number);}
		}
		/// <summary>Creates a new PersonAssetEntity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId
		{
			// This field links the asset to a PersonUnit row, not to a person directly. To filter
			// assets by person, join through PersonUnitFields.
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.PersonUnitId);}
		}
		/// <summary>Creates a new PersonAssetEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PersonAssetEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonAssetFieldIndex.UpdatePersonId);}
		}
	}
}
