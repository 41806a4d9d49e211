namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity UnitAssetType1
	/// </summary>
	public class UnitAssetType1Fields
	{
		/// <summary>Creates a new UnitAssetType1 Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read builds a new EntityField2 rather than handing out a shared one, so a
			// caller can set an alias or expression on it without changing fields other queries
			// use.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.Id))); }
		}

		/// <summary>Creates a new UnitAssetType1 Name field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name
		{
			// The enum index picks the field, so renaming this property without changing
			// UnitAssetType1FieldIndex.Name still targets the same column.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.Name))); }
		}

		/// <summary>Creates a new UnitAssetType1 Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.Comment))); }
		}

		/// <summary>Creates a new UnitAssetType1 Unit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Unit
		{
			// The cast to EntityField2 relies on the factory returning that type for this index;
			// any other type would throw InvalidCastException here at query build time.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.Unit))); }
		}

		/// <summary>Creates a new UnitAssetType1 InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// InsertDate, InsertPersonId, UpdateDate and UpdatePersonId recur in every entity
			// here, so audit filters can be written the same way for each.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.InsertDate))); }
		}

		/// <summary>Creates a new UnitAssetType1 InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.InsertPersonId))); }
		}

		/// <summary>Creates a new UnitAssetType1 UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.UpdateDate))); }
		}

		/// <summary>Creates a new UnitAssetType1 UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(UnitAssetType1FieldIndex.UpdatePersonId))); }
		}
	}
}
