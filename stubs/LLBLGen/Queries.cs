// Stand-in for the LLBLGen Pro runtime: the element creator, dynamic relations, LINQ data sources and
// QuerySpec queries that the generated code builds. LINQ sources enumerate through the adapter; the QuerySpec
// and relation objects only keep their parts, as nothing in Zenrerix runs them.
using System;
using System.Collections;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	public enum JoinHint
	{
		None,
		Inner,
		Left,
		Right
	}

	public enum SchemaTypes
	{
		Table
	}

	/// <summary>Custom function mappings for LINQ queries; Zenrerix defines none.</summary>
	public class FunctionMappingStore
	{
	}

	/// <summary>A unique-entity context for fetches; Zenrerix uses none.</summary>
	public class Context
	{
	}

	/// <summary>A query used as a table, with its fields.</summary>
	public class DerivedTableDefinition
	{
		private readonly IEntityFieldCore[] _fields;

		public DerivedTableDefinition(string alias, params IEntityFieldCore[] fields)
		{
			Alias = alias;
			_fields = fields;
		}

		public string Alias { get; private set; }

		public IEntityFieldCore[] GetFieldsAsArray()
		{
			return _fields;
		}
	}

	public interface IDynamicRelation
	{
	}

	/// <summary>A join between two operands (entities or derived tables) on a filter.</summary>
	public abstract class DynamicRelationBase : IDynamicRelation
	{
		public JoinHint JoinType { get; private set; }
		public string AliasLeftOperand { get; private set; }
		public string AliasRightOperand { get; private set; }
		public IPredicate OnClause { get; private set; }
		public object LeftOperand { get; private set; }
		public object RightOperand { get; private set; }

		protected void InitClass(JoinHint joinType, string aliasLeftOperand, string aliasRightOperand, IPredicate onClause, object leftOperand, object rightOperand)
		{
			JoinType = joinType;
			AliasLeftOperand = aliasLeftOperand;
			AliasRightOperand = aliasRightOperand;
			OnClause = onClause;
			LeftOperand = leftOperand;
			RightOperand = rightOperand;
		}
	}

	public interface IElementCreator2
	{
		IEntityFactory2 GetFactory(int entityTypeValue);
		IEntityFactory2 GetFactory(Type typeOfEntity);
		IEntityFields2 CreateResultsetFields(int numberOfFields);
	}

	/// <summary>Base of the generated element creator, which makes factories, fields and relations by type.</summary>
	public abstract class ElementCreatorBase
	{
		public abstract IInheritanceInfoProvider ObtainInheritanceInfoProviderInstance();
		public abstract IEntityFieldsCore GetTypedViewFields(int typedViewTypeEnumValue);
		public abstract IDynamicRelation CreateDynamicRelation(DerivedTableDefinition leftOperand);
		public abstract IDynamicRelation CreateDynamicRelation(DerivedTableDefinition leftOperand, JoinHint joinType, DerivedTableDefinition rightOperand, IPredicate onClause);
		public abstract IDynamicRelation CreateDynamicRelation(IEntityFieldCore leftOperand, JoinHint joinType, DerivedTableDefinition rightOperand, string aliasLeftOperand, IPredicate onClause);
		public abstract IDynamicRelation CreateDynamicRelation(DerivedTableDefinition leftOperand, JoinHint joinType, string rightOperandEntityName, string aliasRightOperand, IPredicate onClause);
		public abstract IDynamicRelation CreateDynamicRelation(string leftOperandEntityName, JoinHint joinType, string rightOperandEntityName, string aliasLeftOperand, string aliasRightOperand, IPredicate onClause);
		public abstract IDynamicRelation CreateDynamicRelation(IEntityFieldCore leftOperand, JoinHint joinType, string rightOperandEntityName, string aliasLeftOperand, string aliasRightOperand, IPredicate onClause);
		protected abstract IEntityFactoryCore GetFactoryImpl(int entityTypeValue);
		protected abstract IEntityFactoryCore GetFactoryImpl(Type typeOfEntity);
	}
}

namespace SD.LLBLGen.Pro.LinqSupportClasses
{
	public interface IDataSource : IEnumerable
	{
	}

	public interface ILinqMetaData
	{
		IDataSource GetQueryableForEntity(int typeOfEntity);
	}

	/// <summary>All entities of one type, fetched through the adapter when enumerated (LINQ to objects from there).</summary>
	public class DataSource2<T> : IDataSource, IEnumerable<T>
		where T : class
	{
		private readonly IDataAccessAdapter _adapter;
		private readonly IElementCreator2 _elementCreator;

		public DataSource2(IDataAccessAdapter adapterToUse, IElementCreator2 elementCreator, FunctionMappingStore customFunctionMappings, Context contextToUse)
		{
			_adapter = adapterToUse;
			_elementCreator = elementCreator;
		}

		public IEnumerator<T> GetEnumerator()
		{
			IEntityCollection2 entities = _elementCreator.GetFactory(typeof(T)).CreateEntityCollection();
			_adapter.FetchEntityCollection(entities, null);
			foreach(object entity in entities)
			{
				yield return (T)entity;
			}
		}

		IEnumerator IEnumerable.GetEnumerator()
		{
			return GetEnumerator();
		}
	}
}

namespace SD.LLBLGen.Pro.QuerySpec
{
	/// <summary>A query over plain fields: its source and its select list.</summary>
	public class DynamicQuery
	{
		public DynamicQuery(ElementCreatorBase elementCreator, string alias, int aliasCounter)
		{
			Alias = alias;
		}

		public string Alias { get; private set; }
		public object Source { get; private set; }
		public IEntityFieldCore[] Projection { get; private set; }

		public DynamicQuery From(TvfCallWrapper source)
		{
			Source = source;
			return this;
		}

		public DynamicQuery Select(params IEntityFieldCore[] projection)
		{
			Projection = projection;
			return this;
		}
	}

	/// <summary>A query for entities of one type.</summary>
	public class EntityQuery<TEntity>
		where TEntity : IEntityCore
	{
		public EntityQuery(ElementCreatorBase elementCreator, string alias, int aliasCounter)
		{
			Alias = alias;
		}

		public string Alias { get; private set; }
	}

	/// <summary>A call of a table-valued function, used as a table.</summary>
	public class TableValuedFunctionCall : DerivedTableDefinition
	{
		public TableValuedFunctionCall(string alias, params IEntityFieldCore[] fields) : base(alias, fields)
		{
		}
	}

	public class TvfCallWrapper
	{
		public TvfCallWrapper(TableValuedFunctionCall call)
		{
			Call = call;
		}

		public TableValuedFunctionCall Call { get; private set; }
	}
}
