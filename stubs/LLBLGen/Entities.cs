// Stand-in for the LLBLGen Pro runtime: the entity base class, entity factories and entity collections.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	public enum InheritanceHierarchyType
	{
		None,
		TargetPerEntity,
		TargetPerEntityHierarchy
	}

	public enum SerializationOptimization
	{
		None,
		Normal,
		Fast,
		All
	}

	/// <summary>How entities and typed views serialize; they write everything unless told otherwise.</summary>
	public static class SerializationHelper
	{
		private static SerializationOptimization _optimization = SerializationOptimization.None;

		public static SerializationOptimization Optimization
		{
			get { return _optimization; }
			set { _optimization = value; }
		}
	}

	public interface IValidator
	{
	}

	public interface ITypeDefaultValue
	{
		object DefaultValue(Type defaultValueType);
	}

	public interface IEntityCore
	{
		string LLBLGenProEntityName { get; }
		bool IsNew { get; set; }
		bool IsDirty { get; set; }
	}

	public interface IEntity2 : IEntityCore
	{
		IEntityFields2 Fields { get; set; }
		IEntityFactory2 GetEntityFactory();
	}

	public interface IEntityRelation
	{
	}

	public interface IRelationCollection
	{
		int Count { get; }
	}

	[Serializable]
	public class RelationCollection : List<IEntityRelation>, IRelationCollection
	{
	}

	/// <summary>Base of every entity: holds its fields, tracks what changed and whether it is stored yet.</summary>
	[Serializable]
	public abstract class EntityBase2 : IEntity2, ISerializable
	{
		private readonly string _entityName;
		private IEntityFields2 _fields;
		private bool _isNew = true;
		private bool _isDirty;

		protected EntityBase2(string name)
		{
			_entityName = name;
		}

		protected EntityBase2(SerializationInfo info, StreamingContext context)
		{
			_entityName = info.GetString("_entityName");
			_fields = (IEntityFields2)info.GetValue("_fields", typeof(IEntityFields2));
			_isNew = info.GetBoolean("_isNew");
			_isDirty = info.GetBoolean("_isDirty");
		}

		public string LLBLGenProEntityName { get { return _entityName; } }
		public bool IsNew { get { return _isNew; } set { _isNew = value; } }
		public bool IsDirty { get { return _isDirty; } set { _isDirty = value; } }
		public IValidator Validator { get; set; }

		public IEntityFields2 Fields
		{
			get { return _fields; }
			set { _fields = value; }
		}

		public IEntityFactory2 GetEntityFactory()
		{
			return CreateEntityFactory();
		}

		/// <summary>The value of the field; a null read with returnDefaultIfNull gives the type's default ("" for a string).</summary>
		protected object GetValue(int fieldIndex, bool returnDefaultIfNull)
		{
			IEntityField2 field = _fields[fieldIndex];
			object value = field.CurrentValue;
			if(value == null && returnDefaultIfNull)
			{
				value = CreateTypeDefaultValueProvider().DefaultValue(field.DataType);
			}
			return value;
		}

		/// <summary>Sets the field and marks it changed; false when the value is the one it already holds.</summary>
		protected bool SetValue(int fieldIndex, object value)
		{
			EntityField2 field = (EntityField2)_fields[fieldIndex];
			if(Equals(field.CurrentValue, value))
			{
				return false;
			}
			field.CurrentValue = value;
			field.IsChanged = true;
			_isDirty = true;
			return true;
		}

		protected virtual IEntityFields2 CreateFields()
		{
			return GetEntityFactory().CreateFields();
		}

		protected abstract IEntityFactory2 CreateEntityFactory();

		/// <summary>Gives the default values GetValue returns for null fields.</summary>
		protected abstract ITypeDefaultValue CreateTypeDefaultValueProvider();

		/// <summary>The fields are serialized whole, so nothing is left to restore after deserialization.</summary>
		protected void FixupDeserialization(IFieldInfoProvider fieldInfoProvider)
		{
		}

		void ISerializable.GetObjectData(SerializationInfo info, StreamingContext context)
		{
			GetObjectData(info, context);
		}

		/// <summary>
		/// Writes these four values whatever SerializationHelper.Optimization holds, because
		/// nothing in this stub reads that setting; the public LLBLGen Pro runtime switches to its
		/// compact fast format when Optimization is set to Fast.
		/// </summary>
		protected virtual void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			info.AddValue("_entityName", _entityName);
			info.AddValue("_fields", _fields, typeof(IEntityFields2));
			info.AddValue("_isNew", _isNew);
			info.AddValue("_isDirty", _isDirty);
		}

		// Hooks of the generated entities' life cycle.
		protected virtual void OnInitializing() { }
		protected virtual void OnInitialized() { }
		protected virtual void PerformDependencyInjection() { }
		protected virtual void OnInitClassMembersComplete() { }
		protected virtual void OnSetRelatedEntityProperty(string propertyName, IEntityCore entity) { }

		// The model has no relations, so no entity has related entities or member collections.
		protected virtual bool CheckOneWayRelations(string propertyName) { return false; }
		protected virtual void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue) { }
		protected virtual void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue) { }
		protected virtual bool HasPopulatedMemberEntityCollections() { return false; }
		protected virtual void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue) { }

		protected abstract void SetRelatedEntityProperty(string propertyName, IEntityCore entity);
		protected abstract void SetRelatedEntity(IEntityCore relatedEntity, string fieldName);
		protected abstract void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne);
		protected abstract RelationCollection GetRelationsForFieldOfType(string fieldName);
		protected abstract List<IEntity2> GetDependingRelatedEntities();
		protected abstract List<IEntity2> GetDependentRelatedEntities();
		protected abstract List<IEntityCollection2> GetMemberEntityCollections();
		protected abstract List<IEntityRelation> GetAllRelations();
		protected abstract Dictionary<string, object> GetRelatedData();
		protected abstract Dictionary<string, string> CustomPropertiesOfType { get; }
		protected abstract Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType { get; }
		protected abstract InheritanceHierarchyType LLBLGenProIsInHierarchyOfType { get; }
		protected abstract bool LLBLGenProIsSubType { get; }
		protected abstract int LLBLGenProEntityTypeValue { get; }
	}

	public interface IEntityFactoryCore
	{
		string ForEntityName { get; }
	}

	public interface IEntityFactory2 : IEntityFactoryCore
	{
		IEntity2 Create();
		IEntity2 Create(IEntityFields2 fields);
		IEntityFields2 CreateFields();
		IEntityCollection2 CreateEntityCollection();
	}

	/// <summary>Base of the generated entity factories.</summary>
	[Serializable]
	public abstract class EntityFactoryCore2 : IEntityFactory2
	{
		private readonly string _entityName;

		protected EntityFactoryCore2(string entityName)
		{
			_entityName = entityName;
		}

		public string ForEntityName { get { return _entityName; } }

		public IEntity2 Create()
		{
			return Create(CreateFields());
		}

		/// <summary>Every generated factory of an entity gives its own; the general base has no entity to make.</summary>
		public virtual IEntity2 Create(IEntityFields2 fields)
		{
			throw new NotSupportedException("No entity class is known for the factory of " + _entityName);
		}

		public abstract IEntityFields2 CreateFields();
		public abstract IEntity2 CreateEntityFromEntityTypeValue(int entityTypeValue);
		public abstract IRelationCollection CreateHierarchyRelations(string objectAlias);
		public abstract IEntityFactory2 GetEntityFactory(object[] fieldValues, Dictionary<string, int> entityFieldStartIndexesPerEntity);
		public abstract IPredicateExpression GetEntityTypeFilter(bool negate, string objectAlias);
		public abstract IEntityCollection2 CreateEntityCollection();

		public virtual IEntityFields2 CreateHierarchyFields()
		{
			return CreateFields();
		}
	}

	/// <summary>One instance per factory type.</summary>
	public static class EntityFactoryCache2
	{
		private static readonly Dictionary<Type, IEntityFactory2> _factories = new Dictionary<Type, IEntityFactory2>();

		public static IEntityFactory2 GetEntityFactory(Type factoryType)
		{
			lock(_factories)
			{
				IEntityFactory2 factory;
				if(!_factories.TryGetValue(factoryType, out factory))
				{
					factory = (IEntityFactory2)Activator.CreateInstance(factoryType);
					_factories.Add(factoryType, factory);
				}
				return factory;
			}
		}
	}

	public interface IEntityCollection2 : IEnumerable
	{
		int Count { get; }
		IEntityFactory2 EntityFactoryToUse { get; }
		void Add(IEntity2 entity);
	}

	/// <summary>A list of entities of one type, filled by the adapter.</summary>
	[Serializable]
	public abstract class EntityCollectionBase2<TEntity> : IList<TEntity>, IEntityCollection2, ISerializable
		where TEntity : EntityBase2, IEntity2
	{
		private readonly List<TEntity> _items = new List<TEntity>();
		private IEntityFactory2 _entityFactoryToUse;

		protected EntityCollectionBase2()
		{
		}

		protected EntityCollectionBase2(IEntityFactory2 entityFactoryToUse)
		{
			_entityFactoryToUse = entityFactoryToUse;
		}

		protected EntityCollectionBase2(IEnumerable<TEntity> initialContents)
		{
			_items.AddRange(initialContents);
		}

		protected EntityCollectionBase2(SerializationInfo info, StreamingContext context)
		{
			_items.AddRange((TEntity[])info.GetValue("_items", typeof(TEntity[])));
			_entityFactoryToUse = (IEntityFactory2)info.GetValue("_entityFactoryToUse", typeof(IEntityFactory2));
		}

		/// <summary>The factory given, else the one of TEntity.</summary>
		public IEntityFactory2 EntityFactoryToUse
		{
			get
			{
				if(_entityFactoryToUse == null && !typeof(TEntity).IsAbstract)
				{
					_entityFactoryToUse = ((IEntity2)Activator.CreateInstance(typeof(TEntity))).GetEntityFactory();
				}
				return _entityFactoryToUse;
			}
		}

		public IList<TEntity> Items { get { return this; } }
		public TEntity this[int index] { get { return _items[index]; } set { _items[index] = value; } }
		public int Count { get { return _items.Count; } }
		public bool IsReadOnly { get { return false; } }
		public void Add(TEntity item) { _items.Add(item); }
		void IEntityCollection2.Add(IEntity2 entity) { _items.Add((TEntity)entity); }
		public void Clear() { _items.Clear(); }
		public bool Contains(TEntity item) { return _items.Contains(item); }
		public void CopyTo(TEntity[] array, int arrayIndex) { _items.CopyTo(array, arrayIndex); }
		public int IndexOf(TEntity item) { return _items.IndexOf(item); }
		public void Insert(int index, TEntity item) { _items.Insert(index, item); }
		public bool Remove(TEntity item) { return _items.Remove(item); }
		public void RemoveAt(int index) { _items.RemoveAt(index); }
		public IEnumerator<TEntity> GetEnumerator() { return _items.GetEnumerator(); }
		IEnumerator IEnumerable.GetEnumerator() { return _items.GetEnumerator(); }

		void ISerializable.GetObjectData(SerializationInfo info, StreamingContext context)
		{
			info.AddValue("_items", _items.ToArray());
			info.AddValue("_entityFactoryToUse", _entityFactoryToUse, typeof(IEntityFactory2));
		}
	}

	[Serializable]
	public abstract class EntityCollectionNonGeneric : EntityCollectionBase2<EntityBase2>
	{
		protected EntityCollectionNonGeneric()
		{
		}

		protected EntityCollectionNonGeneric(IEntityFactory2 entityFactoryToUse) : base(entityFactoryToUse)
		{
		}

		protected EntityCollectionNonGeneric(SerializationInfo info, StreamingContext context) : base(info, context)
		{
		}
	}
}
