using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity UnitAssetTypeEntity</summary>
	public class UnitAssetTypeFields
	{
		/// <summary>Creates a new UnitAssetTypeEntity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			// Each read builds a fresh field object, so a caller may set an alias or expression on
			// it without touching any other query that reads this property.
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.Comment);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// The cast to EntityField2 holds only while the factory returns that type for this
			// index; a different type fails here at run time, not at compile time.
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.Id);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.Name field instance</summary>
		public static EntityField2 Name
		{
			// Filters and sort clauses must take a new instance from this getter rather than one
			// stored and shared, because each read yields a separate object.
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.Name);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.Unit field instance</summary>
		public static EntityField2 Unit
		{
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.Unit);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new UnitAssetTypeEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(UnitAssetTypeFieldIndex.UpdatePersonId);}
		}
	}
}
