using System;
using System.Collections.Generic;

namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>Static implementation of the EntityFactoryFactory. This factory returns an instance of the specified entity factory based on the entity type enum value or the type of the entity.</summary>
	[Serializable()]
	public static class EntityFactoryFactory
	{
		/// <summary>
		/// Filled once in the static constructor and only read afterwards. It maps each entity's
		/// runtime type to the factory that entity reports.
		/// </summary>
		private static Dictionary<Type, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2> _factoryPerType;
		
		/// <summary> static ctor</summary>
		static EntityFactoryFactory()
		{
			_factoryPerType = new Dictionary<Type, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2>();
			// Enumerates every declared EntityType value, so this map stays in step with the enum
			// without a hand-kept list.
			Array entityTypeValues = Enum.GetValues(typeof(EntityType));
			// Unboxing each value to int only works while EntityType has int as its underlying
			// type. Another underlying type throws InvalidCastException here.
			foreach(int i in entityTypeValues)
			{
				// A throwaway entity is built only to learn its runtime type and its factory. If
				// any enum value has no case in GeneralEntityFactory, this is null and the next
				// line throws, failing the type initializer for every later use of this class.
				SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 dummy = GeneralEntityFactory.Create((EntityType)i);
				// Add throws ArgumentException if two enum values produce the same entity type.
				// That would also fail the type initializer.
				_factoryPerType.Add(dummy.GetType(), dummy.GetEntityFactory());
			}
		}

		/// <summary>Method which will return the entity factory for the entity type passed in. It will return it as an IEntityFactory2 instance. </summary>
		/// <param name="typeOfEntity">The type of entity to obtain the factory for.</param>
		/// <returns>IEntityFactory2 instance of the entityfactory requested or null if not found</returns>
		public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 GetFactory(Type typeOfEntity)
		{
			// A type with no entry leaves this null, so callers get null rather than an exception
			// for an unknown entity type.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 factoryToReturn = null;
			_factoryPerType.TryGetValue(typeOfEntity, out factoryToReturn);
			return factoryToReturn;
		}
		
		/// <summary>Method which will return the entity factory for the entity type enum value passed in. It will return it as an IEntityFactory2 instance. </summary>
		/// <param name="typeOfEntity">The type of entity to obtain the factory for.</param>
		/// <returns>IEntityFactory2 instance of the entityfactory requested or null if not found</returns>
		public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 GetFactory(EntityType typeOfEntity)
		{
			// This allocates a new entity on every call just to read its type. An enum value with
			// no case in GeneralEntityFactory throws NullReferenceException here instead of
			// returning null as the summary says.
			return EntityFactoryFactory.GetFactory(GeneralEntityFactory.Create(typeOfEntity).GetType());
		}
	}
}
