// Stand-in for the LLBLGen Pro runtime: entity fields, their mapping information and the providers that hold it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	/// <summary>What the generated code knows of one field: its name, element, type and key flag.</summary>
	public interface IFieldInfo
	{
		string Name { get; }
		string ContainingObjectName { get; }
		Type DataType { get; }
		bool IsPrimaryKey { get; }
		int FieldIndex { get; }
	}

	/// <summary>Where a field is stored: table, column and whether the database gives its value.</summary>
	public interface IFieldPersistenceInfo
	{
		string SourceObjectName { get; }
		string SourceColumnName { get; }
		bool IsIdentity { get; }
	}

	[Serializable]
	public class FieldInfo : IFieldInfo
	{
		public FieldInfo(string name, string containingObjectName, Type dataType, bool isPrimaryKey, int fieldIndex)
		{
			Name = name;
			ContainingObjectName = containingObjectName;
			DataType = dataType;
			IsPrimaryKey = isPrimaryKey;
			FieldIndex = fieldIndex;
		}

		public string Name { get; private set; }
		public string ContainingObjectName { get; private set; }
		public Type DataType { get; private set; }
		public bool IsPrimaryKey { get; private set; }
		public int FieldIndex { get; private set; }
	}

	public class FieldPersistenceInfo : IFieldPersistenceInfo
	{
		public FieldPersistenceInfo(string sourceObjectName, string sourceColumnName, bool isIdentity)
		{
			SourceObjectName = sourceObjectName;
			SourceColumnName = sourceColumnName;
			IsIdentity = isIdentity;
		}

		public string SourceObjectName { get; private set; }
		public string SourceColumnName { get; private set; }
		public bool IsIdentity { get; private set; }
	}

	public interface IEntityFieldCore
	{
		string Name { get; }
		string Alias { get; }
		string ContainingObjectName { get; }
		Type DataType { get; }
		bool IsPrimaryKey { get; }
		object CurrentValue { get; }
		object DbValue { get; }
		bool IsChanged { get; }
	}

	public interface IEntityField2 : IEntityFieldCore
	{
	}

	/// <summary>One field of an entity or typed view, with its value and whether it changed since it was read.</summary>
	[Serializable]
	public class EntityField2 : IEntityField2
	{
		private readonly IFieldInfo _fieldInfo;
		private readonly string _name;
		private readonly string _objectAlias;
		private readonly Type _dataType;

		public EntityField2(IFieldInfo fieldInfo)
		{
			_fieldInfo = fieldInfo;
			_name = fieldInfo.Name;
			_dataType = fieldInfo.DataType;
		}

		/// <summary>A field outside the mapping, named inside the query with the alias given.</summary>
		public EntityField2(string name, string objectAlias, Type dataType)
		{
			_name = name;
			_objectAlias = objectAlias;
			_dataType = dataType;
		}

		public string Name { get { return _name; } }
		public string Alias { get { return _name; } }
		public string ContainingObjectName { get { return _fieldInfo == null ? _objectAlias : _fieldInfo.ContainingObjectName; } }
		public Type DataType { get { return _dataType; } }
		public bool IsPrimaryKey { get { return _fieldInfo != null && _fieldInfo.IsPrimaryKey; } }
		public object CurrentValue { get; internal set; }
		public object DbValue { get; private set; }
		public bool IsChanged { get; internal set; }

		/// <summary>Takes the value as the one stored in the database.</summary>
		internal void AcceptValue(object value)
		{
			CurrentValue = value;
			DbValue = value;
			IsChanged = false;
		}

		public static FieldCompareValuePredicate operator ==(EntityField2 field, object value)
		{
			return new FieldCompareValuePredicate(field, null, ComparisonOperator.Equal, value);
		}

		public static FieldCompareValuePredicate operator !=(EntityField2 field, object value)
		{
			return new FieldCompareValuePredicate(field, null, ComparisonOperator.NotEqual, value);
		}

		/// <summary>field % pattern: a LIKE filter.</summary>
		public static FieldLikePredicate operator %(EntityField2 field, object pattern)
		{
			return new FieldLikePredicate(field, null, Convert.ToString(pattern));
		}
	}

	public interface IEntityFieldsCore : IEnumerable
	{
		int Count { get; }
	}

	public interface IEntityFields2 : IEntityFieldsCore
	{
		IEntityField2 this[int index] { get; set; }
	}

	[Serializable]
	public class EntityFields2 : IEntityFields2
	{
		private readonly IEntityField2[] _fields;

		/// <summary>
		/// The array starts with every slot null, and both the inheritance provider and the
		/// name-to-index map are ignored, so these fields can be reached only by position; the
		/// public EntityFields2 keeps the map and also offers an indexer by field name.
		/// </summary>
		public EntityFields2(int amountFields, IInheritanceInfoProvider inheritanceInfoProvider, Dictionary<string, int> fieldNameToIndex)
		{
			_fields = new IEntityField2[amountFields];
		}

		public EntityFields2(IEntityFieldCore[] fields, IInheritanceInfoProvider inheritanceInfoProvider, Dictionary<string, int> fieldNameToIndex)
			: this(fields.Length, inheritanceInfoProvider, fieldNameToIndex)
		{
			for(int i = 0; i < fields.Length; i++)
			{
				_fields[i] = (IEntityField2)fields[i];
			}
		}

		public IEntityField2 this[int index]
		{
			get { return _fields[index]; }
			set { _fields[index] = value; }
		}

		public int Count { get { return _fields.Length; } }

		public IEnumerator GetEnumerator()
		{
			return _fields.GetEnumerator();
		}
	}

	public interface IFieldInfoProvider
	{
		IFieldInfo GetFieldInfo(Enum fieldIndex);
		IFieldInfo GetFieldInfo(string elementName, string fieldName);
		Dictionary<string, int> GetFieldIndexes(string elementName);
		IEntityFields2 GetEntityFields(IInheritanceInfoProvider inheritanceInfoProvider, string elementName);
		IEntityFieldCore[] GetEntityFieldsArray(string elementName);
	}

	/// <summary>Holds the field infos of every entity and typed view, by element name and field index.</summary>
	public abstract class FieldInfoProviderBase : IFieldInfoProvider
	{
		private Dictionary<string, SortedList<int, IFieldInfo>> _fieldInfosPerElement;
		private Dictionary<Type, string> _elementPerFieldIndexEnum;
		private Dictionary<string, Dictionary<string, int>> _fieldIndexesPerElement;

		protected void InitClass(int amountElements)
		{
			_fieldInfosPerElement = new Dictionary<string, SortedList<int, IFieldInfo>>(amountElements);
			_elementPerFieldIndexEnum = new Dictionary<Type, string>(amountElements);
			_fieldIndexesPerElement = new Dictionary<string, Dictionary<string, int>>(amountElements);
		}

		protected void AddFieldIndexEnumForElementName(Type fieldIndexEnumType, string elementName)
		{
			_elementPerFieldIndexEnum.Add(fieldIndexEnumType, elementName);
		}

		/// <summary>
		/// Only the field name, element name, type, primary-key flag and index are kept. The
		/// foreign-key, read-only, nullable, length, scale and precision arguments are dropped
		/// here, while the public FieldInfo exposes each of them.
		/// </summary>
		protected void AddElementFieldInfo(string elementName, string elementFieldName, Type dataType, bool isPrimaryKey, bool isForeignKey, bool isReadOnly, bool isNullable, int fieldIndex, int maxLength, byte scale, byte precision)
		{
			SortedList<int, IFieldInfo> fieldInfos;
			if(!_fieldInfosPerElement.TryGetValue(elementName, out fieldInfos))
			{
				fieldInfos = new SortedList<int, IFieldInfo>();
				_fieldInfosPerElement.Add(elementName, fieldInfos);
			}
			fieldInfos.Add(fieldIndex, new FieldInfo(elementFieldName, elementName, dataType, isPrimaryKey, fieldIndex));
		}

		protected void ConstructElementFieldStructures(IInheritanceInfoProvider inheritanceInfoProvider)
		{
			foreach(KeyValuePair<string, SortedList<int, IFieldInfo>> element in _fieldInfosPerElement)
			{
				Dictionary<string, int> fieldIndexes = new Dictionary<string, int>();
				foreach(IFieldInfo fieldInfo in element.Value.Values)
				{
					fieldIndexes.Add(fieldInfo.Name, fieldInfo.FieldIndex);
				}
				_fieldIndexesPerElement.Add(element.Key, fieldIndexes);
			}
		}

		public IFieldInfo GetFieldInfo(Enum fieldIndex)
		{
			return _fieldInfosPerElement[_elementPerFieldIndexEnum[fieldIndex.GetType()]][Convert.ToInt32(fieldIndex)];
		}

		public IFieldInfo GetFieldInfo(string elementName, string fieldName)
		{
			return _fieldInfosPerElement[elementName][_fieldIndexesPerElement[elementName][fieldName]];
		}

		public Dictionary<string, int> GetFieldIndexes(string elementName)
		{
			return _fieldIndexesPerElement[elementName];
		}

		public IEntityFields2 GetEntityFields(IInheritanceInfoProvider inheritanceInfoProvider, string elementName)
		{
			return new EntityFields2(GetEntityFieldsArray(elementName), inheritanceInfoProvider, GetFieldIndexes(elementName));
		}

		public IEntityFieldCore[] GetEntityFieldsArray(string elementName)
		{
			IList<IFieldInfo> fieldInfos = _fieldInfosPerElement[elementName].Values;
			IEntityFieldCore[] fields = new IEntityFieldCore[fieldInfos.Count];
			for(int i = 0; i < fields.Length; i++)
			{
				fields[i] = new EntityField2(fieldInfos[i]);
			}
			return fields;
		}
	}

	public interface IPersistenceInfoProvider
	{
		IFieldPersistenceInfo GetFieldPersistenceInfo(string elementName, string fieldName);
	}

	/// <summary>Holds the table and column of every field, by element name and field name.</summary>
	public abstract class PersistenceInfoProviderBase : IPersistenceInfoProvider
	{
		private Dictionary<string, string> _targetPerElement;
		private Dictionary<string, Dictionary<string, IFieldPersistenceInfo>> _fieldMappingsPerElement;

		protected void InitClass(int amountElements)
		{
			_targetPerElement = new Dictionary<string, string>(amountElements);
			_fieldMappingsPerElement = new Dictionary<string, Dictionary<string, IFieldPersistenceInfo>>(amountElements);
		}

		/// <summary>
		/// The catalog and schema names are dropped, so only the target name reaches each field's
		/// persistence info; the public runtime keeps both and uses them in the SQL it writes.
		/// </summary>
		protected void AddElementMapping(string elementName, string catalogName, string schemaName, string targetName, int amountFields)
		{
			_targetPerElement.Add(elementName, targetName);
			_fieldMappingsPerElement.Add(elementName, new Dictionary<string, IFieldPersistenceInfo>(amountFields));
		}

		protected void AddElementMapping(string elementName, string catalogName, string schemaName, string targetName, int amountFields, int elementType)
		{
			AddElementMapping(elementName, catalogName, schemaName, targetName, amountFields);
		}

		/// <summary>
		/// Of all these arguments only the column name and the identity flag are kept, together
		/// with the element's target. Nullability, database type, length, precision, scale,
		/// sequence name, type converter and .NET type are dropped, while the public
		/// FieldPersistenceInfo exposes them.
		/// </summary>
		protected void AddElementFieldMapping(string elementName, string elementFieldName, string sourceColumnName, bool isSourceColumnNullable, string sourceColumnDbType, int sourceColumnMaxLength, byte sourceColumnPrecision, byte sourceColumnScale, bool isIdentity, string identityValueSequenceName, TypeConverter typeConverterToUse, Type actualDotNetType, int fieldIndex)
		{
			_fieldMappingsPerElement[elementName].Add(elementFieldName, new FieldPersistenceInfo(_targetPerElement[elementName], sourceColumnName, isIdentity));
		}

		public IFieldPersistenceInfo GetFieldPersistenceInfo(string elementName, string fieldName)
		{
			return _fieldMappingsPerElement[elementName][fieldName];
		}
	}

	public interface IInheritanceInfoProvider
	{
		IRelationCollection GetHierarchyRelations(string entityName, string objectAlias);
		IEntityFieldCore[] GetHierarchyFields(string entityName);
		IPredicateExpression GetEntityTypeFilter(string entityName, string objectAlias, bool negate);
		IEntityFactoryCore GetEntityFactory(string entityName, object[] fieldValues, Dictionary<string, int> entityFieldStartIndexesPerEntity);
	}

	/// <summary>Inheritance hierarchies of the model. Zenrerix's model has none, so every entity stands alone.</summary>
	public abstract class InheritanceInfoProviderBase : IInheritanceInfoProvider
	{
		/// <summary>Builds the hierarchy store; with no hierarchy in the model there is nothing to store.</summary>
		protected void BuildHierarchyInfoStore()
		{
		}

		public abstract IEntityFieldCore[] GetEntityFields(string entityName);

		public IRelationCollection GetHierarchyRelations(string entityName, string objectAlias)
		{
			return new RelationCollection();
		}

		public IEntityFieldCore[] GetHierarchyFields(string entityName)
		{
			return GetEntityFields(entityName);
		}

		public IPredicateExpression GetEntityTypeFilter(string entityName, string objectAlias, bool negate)
		{
			return new PredicateExpression();
		}

		/// <summary>No subtypes exist, so no other factory is chosen: null, and the caller keeps its own.</summary>
		public IEntityFactoryCore GetEntityFactory(string entityName, object[] fieldValues, Dictionary<string, int> entityFieldStartIndexesPerEntity)
		{
			return null;
		}
	}
}
