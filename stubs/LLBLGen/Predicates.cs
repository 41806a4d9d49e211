// Stand-in for the LLBLGen Pro runtime: filters, turned into SQLite WHERE clauses with parameters.
using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.DQE.Access;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	public enum ComparisonOperator
	{
		Equal,
		NotEqual,
		GreaterThan,
		GreaterEqual,
		LesserThan,
		LesserEqual
	}

	public interface IPredicate
	{
	}

	public interface IPredicateExpression : IPredicate
	{
		IPredicateExpression Add(IPredicate predicateToAdd);
	}

	[Serializable]
	public abstract class Predicate : IPredicate
	{
		/// <summary>The SQL of the filter; its values go into the engine's command as parameters.</summary>
		internal abstract string ToQueryText(DynamicQueryEngine engine);
	}

	/// <summary>Filters joined with AND.</summary>
	[Serializable]
	public class PredicateExpression : Predicate, IPredicateExpression
	{
		private readonly List<IPredicate> _predicates = new List<IPredicate>();

		public IPredicateExpression Add(IPredicate predicateToAdd)
		{
			_predicates.Add(predicateToAdd);
			return this;
		}

		internal override string ToQueryText(DynamicQueryEngine engine)
		{
			List<string> parts = new List<string>();
			foreach(IPredicate predicate in _predicates)
			{
				string part = ((Predicate)predicate).ToQueryText(engine);
				if(part.Length > 0)
				{
					parts.Add(part);
				}
			}
			return parts.Count == 0 ? string.Empty : "(" + string.Join(" AND ", parts) + ")";
		}
	}

	/// <summary>field op value.</summary>
	[Serializable]
	public class FieldCompareValuePredicate : Predicate
	{
		private static readonly string[] _operators = { "=", "<>", ">", ">=", "<", "<=" };
		private readonly IEntityFieldCore _field;
		private readonly ComparisonOperator _comparisonOperator;
		private readonly object _value;

		public FieldCompareValuePredicate(IEntityFieldCore field, IFieldPersistenceInfo persistenceInfo, ComparisonOperator comparisonOperator, object value)
		{
			_field = field;
			_comparisonOperator = comparisonOperator;
			_value = value;
		}

		internal override string ToQueryText(DynamicQueryEngine engine)
		{
			return engine.CreateColumnName(_field) + " " + _operators[(int)_comparisonOperator] + " " + engine.AddParameter(_value);
		}
	}

	/// <summary>field LIKE pattern, with % and _ as wildcards.</summary>
	[Serializable]
	public class FieldLikePredicate : Predicate
	{
		private readonly IEntityFieldCore _field;
		private readonly string _pattern;

		public FieldLikePredicate(IEntityFieldCore field, IFieldPersistenceInfo persistenceInfo, string pattern)
		{
			_field = field;
			_pattern = pattern;
		}

		internal override string ToQueryText(DynamicQueryEngine engine)
		{
			return engine.CreateColumnName(_field) + " LIKE " + engine.AddParameter(_pattern);
		}
	}

	public interface IRelationPredicateBucket
	{
		IPredicateExpression PredicateExpression { get; }
	}

	/// <summary>The filter of a fetch. The model has no relations, so it holds only the predicate expression.</summary>
	[Serializable]
	public class RelationPredicateBucket : IRelationPredicateBucket
	{
		private readonly PredicateExpression _predicateExpression = new PredicateExpression();

		public IPredicateExpression PredicateExpression { get { return _predicateExpression; } }
	}
}
