using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>General base class for the generated entity factories.</summary>
	/// <typeparam name="TEntity">Type of the entity produced by the factory</typeparam>
	[Serializable]
	public class EntityFactoryBase2<TEntity> : EntityFactoryCore2
		where TEntity : EntityBase2, IEntity2
	{
		/// <summary>
		/// Set once in the constructor; used to create the fields for this factory's entity type.
		/// </summary>
		private readonly EntityType _typeOfEntity;
		/// <summary>
		/// Chooses whether CreateHierarchyFields builds the full hierarchy field set or defers to
		/// the base.
		/// </summary>
		private readonly bool _isInHierarchy;

		/// <summary>CTor</summary>
		/// <param name="entityName">Name of the entity.</param>
		/// <param name="typeOfEntity">The type of entity.</param>
		/// <param name="isInHierarchy">If true, the entity is in an inheritance hierarchy.</param>
		public EntityFactoryBase2(string entityName, EntityType typeOfEntity, bool isInHierarchy) : base(entityName)
		{
			_typeOfEntity = typeOfEntity;
			_isInHierarchy = isInHierarchy;
		}

		/// <summary>Creates a new entity fields object for the entity produced by this factory.</summary>
		public override IEntityFields2 CreateFields()
		{
			// Fields are created from the entity type value, not the entity name passed to the
			// base.
			return EntityFieldsFactory.CreateEntityFieldsObject(_typeOfEntity);
		}

		/// <summary>Creates a new entity instance of the entity type value passed in.</summary>
		public override IEntity2 CreateEntityFromEntityTypeValue(int entityTypeValue)
		{
			// The int is cast straight to EntityType; a value that is not defined in that enum is
			// passed on unchecked.
			return GeneralEntityFactory.Create((EntityType)entityTypeValue);
		}

		/// <summary>Creates the relations to the supertypes of the entity produced by this factory.</summary>
		public override IRelationCollection CreateHierarchyRelations(string objectAlias)
		{
			return InheritanceInfoProviderSingleton.GetInstance().GetHierarchyRelations(this.ForEntityName, objectAlias);
		}

		/// <summary>Gets the factory of the entity type the field values belong to, or this factory when none is found.</summary>
		public override IEntityFactory2 GetEntityFactory(object[] fieldValues, Dictionary<string, int> entityFieldStartIndexesPerEntity)
		{
			// Lets the inheritance provider pick a subtype factory from the fetched values.
			IEntityFactory2 toReturn = (IEntityFactory2)InheritanceInfoProviderSingleton.GetInstance().GetEntityFactory(this.ForEntityName, fieldValues, entityFieldStartIndexesPerEntity);
			if(toReturn == null)
			{
				// Falls back to this factory when no subtype matches, so callers always get a
				// non-null factory.
				toReturn = this;
			}
			return toReturn;
		}

		/// <summary>Creates the filter which restricts a fetch to the entity type produced by this factory.</summary>
		public override IPredicateExpression GetEntityTypeFilter(bool negate, string objectAlias)
		{
			return InheritanceInfoProviderSingleton.GetInstance().GetEntityTypeFilter(this.ForEntityName, objectAlias, negate);
		}

		/// <summary>Creates a new, empty collection for the entity produced by this factory.</summary>
		public override IEntityCollection2 CreateEntityCollection()
		{
			// The collection holds this factory so entities it later creates are of TEntity.
			return new EntityCollection<TEntity>(this);
		}

		/// <summary>Creates the fields of the complete hierarchy of the entity produced by this factory.</summary>
		public override IEntityFields2 CreateHierarchyFields()
		{
			// Entities outside a hierarchy have no supertype fields, so the base result is enough.
			if(!_isInHierarchy)
			{
				return base.CreateHierarchyFields();
			}
			// A null name-to-index map is passed, as in ResultsetFields.
			IEntityFields2 toReturn = new EntityFields2(InheritanceInfoProviderSingleton.GetInstance().GetHierarchyFields(this.ForEntityName), InheritanceInfoProviderSingleton.GetInstance(), (Dictionary<string, int>)null);
			return toReturn;
		}
	}
}
