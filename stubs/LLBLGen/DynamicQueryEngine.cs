// Stand-in for LLBLGen Pro's MS Access query engine: builds the SQL of a fetch, insert, update or delete for SQLite,
// with every value as a parameter and every name quoted.
using System;
using System.Collections.Generic;
using Mono.Data.Sqlite;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace SD.LLBLGen.Pro.DQE.Access
{
	public class DynamicQueryEngine
	{
		private readonly IPersistenceInfoProvider _persistenceInfoProvider;
		private readonly SqliteCommand _command;

		public DynamicQueryEngine(IPersistenceInfoProvider persistenceInfoProvider, SqliteCommand command)
		{
			_persistenceInfoProvider = persistenceInfoProvider;
			_command = command;
		}

		public IFieldPersistenceInfo GetPersistenceInfo(IEntityFieldCore field)
		{
			return _persistenceInfoProvider.GetFieldPersistenceInfo(field.ContainingObjectName, field.Name);
		}

		public string CreateColumnName(IEntityFieldCore field)
		{
			return Quote(GetPersistenceInfo(field).SourceColumnName);
		}

		/// <summary>Adds the value as a parameter of the command and gives its name.</summary>
		public string AddParameter(object value)
		{
			string name = "@p" + _command.Parameters.Count;
			_command.Parameters.AddWithValue(name, value ?? DBNull.Value);
			return name;
		}

		/// <summary>SELECT of the fields, in their order, from their element's table, filtered by the bucket.</summary>
		public void CreateSelectCommand(IEntityFields2 fields, IRelationPredicateBucket filterBucket)
		{
			List<string> columns = new List<string>();
			foreach(IEntityFieldCore field in fields)
			{
				columns.Add(CreateColumnName(field));
			}
			_command.CommandText = "SELECT " + string.Join(", ", columns) + " FROM " + CreateTableName(fields);
			if(filterBucket != null)
			{
				string filter = ((Predicate)filterBucket.PredicateExpression).ToQueryText(this);
				if(filter.Length > 0)
				{
					_command.CommandText += " WHERE " + filter;
				}
			}
		}

		/// <summary>SELECT of one entity by its primary key.</summary>
		public void CreateSingleEntitySelectCommand(IEntityFields2 fields)
		{
			CreateSelectCommand(fields, null);
			_command.CommandText += " WHERE " + CreatePrimaryKeyFilter(fields, false);
		}

		/// <summary>INSERT of the fields that were set; the database gives an identity.</summary>
		public void CreateInsertCommand(IEntityFields2 fields)
		{
			List<string> columns = new List<string>();
			List<string> values = new List<string>();
			foreach(IEntityFieldCore field in fields)
			{
				if(field.IsChanged && !GetPersistenceInfo(field).IsIdentity)
				{
					columns.Add(CreateColumnName(field));
					values.Add(AddParameter(field.CurrentValue));
				}
			}
			_command.CommandText = "INSERT INTO " + CreateTableName(fields) + (columns.Count == 0 ? " DEFAULT VALUES" :
				" (" + string.Join(", ", columns) + ") VALUES (" + string.Join(", ", values) + ")");
		}

		/// <summary>UPDATE of the changed fields of one entity; false when none changed.</summary>
		public bool CreateUpdateCommand(IEntityFields2 fields)
		{
			List<string> assignments = new List<string>();
			foreach(IEntityFieldCore field in fields)
			{
				if(field.IsChanged)
				{
					assignments.Add(CreateColumnName(field) + " = " + AddParameter(field.CurrentValue));
				}
			}
			_command.CommandText = "UPDATE " + CreateTableName(fields) + " SET " + string.Join(", ", assignments) + " WHERE " + CreatePrimaryKeyFilter(fields, true);
			return assignments.Count > 0;
		}

		public void CreateDeleteCommand(IEntityFields2 fields)
		{
			_command.CommandText = "DELETE FROM " + CreateTableName(fields) + " WHERE " + CreatePrimaryKeyFilter(fields, true);
		}

		private string CreateTableName(IEntityFields2 fields)
		{
			return Quote(GetPersistenceInfo(fields[0]).SourceObjectName);
		}

		/// <summary>The key as set, or, for the row to change, as read from the database.</summary>
		private string CreatePrimaryKeyFilter(IEntityFields2 fields, bool storedKey)
		{
			List<string> parts = new List<string>();
			foreach(IEntityFieldCore field in fields)
			{
				if(field.IsPrimaryKey)
				{
					parts.Add(CreateColumnName(field) + " = " + AddParameter(storedKey && field.DbValue != null ? field.DbValue : field.CurrentValue));
				}
			}
			return string.Join(" AND ", parts);
		}

		private static string Quote(string name)
		{
			return "\"" + name.Replace("\"", "\"\"") + "\"";
		}
	}
}
