using System;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Singleton implementation of the GeneralDbInheritanceInfoProvider class. This class implements the singleton design pattern, used to acquire a singleton object of this class, which provides info about the inheritance info object graphs of element types used in the generated code.</summary>
	internal class InheritanceInfoProviderCore : InheritanceInfoProviderBase
	{
		/// <summary>CTor</summary>
		internal InheritanceInfoProviderCore()
			: base()
		{
			// The hierarchy store must be built here, before any caller asks for hierarchy
			// relations or fields.
			Init();
		}
		
		/// <summary>Builds the hierarchies defined in the project. Per hierarchy the root entity name is specified,
		/// the rest of the graph is automatically built recursively. Is called from CTor.</summary>
		private void Init()
		{
			// Builds the hierarchy store once; later lookups read it and do not rebuild it.
			base.BuildHierarchyInfoStore();
		}

		/// <summary>Gets the entity fields of the object with the name specified. Method does no type checking.</summary>
		/// <param name="entityName">Name of the entity.</param>
		/// <returns>Array of entity fields for the object with the name specified</returns>
		public override IEntityFieldCore[] GetEntityFields(string entityName)
		{
			// No type checking is done, so an unknown entity name is handled only by the factory.
			return EntityFieldsFactory.CreateFields(entityName);
		}
	}
}
