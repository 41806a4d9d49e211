namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>Factory class for creating EntityField2 objects.</summary>
	public static class EntityFieldFactory
	{
		/// <summary>Creates a new EntityField2 object for the field with the index passed in.</summary>
		/// <param name="fieldIndex">The index of the field to create a field object. Known by generated code.</param>
		/// <returns>ready to use IEntityField2 object.</returns>
		public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityField2 Create(System.Enum fieldIndex) 
		{
			// A new EntityField2 is built on every call around the field info held by the shared
			// provider. Changes made to the returned field stay local to that field object.
			return new SD.LLBLGen.Pro.ORMSupportClasses.EntityField2(Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldInfo(fieldIndex));
		}

		/// <summary>Creates a new EntityField2 object for the field with the name passed in, of the object with the name passed in.</summary>
		/// <param name="objectName">The name of the object the field belongs to</param>
		/// <param name="fieldName">The name of the field</param>
		/// <returns>ready to use IEntityField2 object</returns>
		public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityField2 Create(string objectName, string fieldName) 
		{
			// The object and field names are passed straight to the provider for lookup. How an
			// unknown name is handled depends on FieldInfoProviderSingleton.
			return new SD.LLBLGen.Pro.ORMSupportClasses.EntityField2(Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldInfo(objectName, fieldName));
		}
	}
}
