// Stand-in for the LLBLGen Pro runtime: the adapter that reads and writes entities and typed views. The database
// is the SQLite file named by the connection string's Data Source (the other Jet keys are not used), reached
// through Mono.Data.Sqlite.
using System;
using System.Data;
using System.Data.Common;
using System.Globalization;
using System.IO;
using Mono.Data.Sqlite;
using SD.LLBLGen.Pro.DQE.Access;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	public interface IDataAccessAdapter : IDisposable
	{
		bool FetchEntity(IEntity2 entityToFetch);
		void FetchEntityCollection(IEntityCollection2 collectionToFill, IRelationPredicateBucket filterBucket);
		void FetchTypedView(ITypedView2 typedViewToFill, IRelationPredicateBucket filterBucket);
		bool SaveEntity(IEntity2 entityToSave);
		bool SaveEntity(IEntity2 entityToSave, bool refetchAfterSave);
		bool DeleteEntity(IEntity2 entityToDelete);
		void StartTransaction(IsolationLevel isolationLevelToUse, string name);
		void Commit();
		void Rollback();
	}

	public abstract class DataAccessAdapterBase : IDataAccessAdapter
	{
		private readonly string _connectionString;
		private readonly IPersistenceInfoProvider _persistenceInfoProvider;
		private SqliteConnection _activeConnection;
		private SqliteTransaction _physicalTransaction;

		protected DataAccessAdapterBase(string connectionString, IPersistenceInfoProvider persistenceInfoProvider)
		{
			_connectionString = connectionString;
			_persistenceInfoProvider = persistenceInfoProvider;
		}

		public string ConnectionString { get { return _connectionString; } }
		public bool IsTransactionInProgress { get { return _physicalTransaction != null; } }

		/// <summary>Reads the entity whose primary key is set; false when no row has that key.</summary>
		public bool FetchEntity(IEntity2 entityToFetch)
		{
			bool found = false;
			Execute(delegate(SqliteCommand command, DynamicQueryEngine engine)
			{
				engine.CreateSingleEntitySelectCommand(entityToFetch.Fields);
				using(SqliteDataReader reader = command.ExecuteReader())
				{
					found = reader.Read();
					if(found)
					{
						ReadEntity(reader, entityToFetch);
					}
				}
			});
			return found;
		}

		/// <summary>Adds to the collection every entity that passes the filter (all when it is null).</summary>
		public void FetchEntityCollection(IEntityCollection2 collectionToFill, IRelationPredicateBucket filterBucket)
		{
			IEntityFactory2 factory = collectionToFill.EntityFactoryToUse;
			Execute(delegate(SqliteCommand command, DynamicQueryEngine engine)
			{
				engine.CreateSelectCommand(factory.CreateFields(), filterBucket);
				using(SqliteDataReader reader = command.ExecuteReader())
				{
					while(reader.Read())
					{
						IEntity2 entity = factory.Create();
						ReadEntity(reader, entity);
						collectionToFill.Add(entity);
					}
				}
			});
		}

		/// <summary>Fills the typed view with the rows of its table that pass the filter.</summary>
		public void FetchTypedView(ITypedView2 typedViewToFill, IRelationPredicateBucket filterBucket = null)
		{
			DataTable table = (DataTable)typedViewToFill;
			IEntityFields2 fields = typedViewToFill.GetFieldsInfo();
			Execute(delegate(SqliteCommand command, DynamicQueryEngine engine)
			{
				engine.CreateSelectCommand(fields, filterBucket);
				using(SqliteDataReader reader = command.ExecuteReader())
				{
					while(reader.Read())
					{
						DataRow row = table.NewRow();
						for(int i = 0; i < fields.Count; i++)
						{
							DataColumn column = table.Columns[fields[i].Name];
							row[column] = ConvertToType(reader.GetValue(i), column.DataType) ?? DBNull.Value;
						}
						table.Rows.Add(row);
					}
				}
			});
		}

		public bool SaveEntity(IEntity2 entityToSave)
		{
			return SaveEntity(entityToSave, false);
		}

		/// <summary>Inserts a new entity (taking the identity the database gives) or updates the changed fields of a
		/// fetched one; then its values count as stored.</summary>
		public bool SaveEntity(IEntity2 entityToSave, bool refetchAfterSave)
		{
			bool saved = true;
			Execute(delegate(SqliteCommand command, DynamicQueryEngine engine)
			{
				IEntityFields2 fields = entityToSave.Fields;
				if(entityToSave.IsNew)
				{
					engine.CreateInsertCommand(fields);
					command.ExecuteNonQuery();
					foreach(EntityField2 field in fields)
					{
						if(engine.GetPersistenceInfo(field).IsIdentity)
						{
							command.Parameters.Clear();
							command.CommandText = "SELECT last_insert_rowid()";
							field.CurrentValue = ConvertToType(command.ExecuteScalar(), field.DataType);
						}
					}
				}
				else if(engine.CreateUpdateCommand(fields))
				{
					saved = command.ExecuteNonQuery() > 0;
				}
				if(saved)
				{
					foreach(EntityField2 field in fields)
					{
						field.AcceptValue(field.CurrentValue);
					}
					entityToSave.IsNew = false;
					entityToSave.IsDirty = false;
				}
			});
			if(saved && refetchAfterSave)
			{
				saved = FetchEntity(entityToSave);
			}
			return saved;
		}

		/// <summary>Deletes the entity's row; false when no row had its key.</summary>
		public bool DeleteEntity(IEntity2 entityToDelete)
		{
			int deleted = 0;
			Execute(delegate(SqliteCommand command, DynamicQueryEngine engine)
			{
				engine.CreateDeleteCommand(entityToDelete.Fields);
				deleted = command.ExecuteNonQuery();
			});
			return deleted > 0;
		}

		/// <summary>Keeps one connection open and runs every later call in one transaction until Commit or Rollback.</summary>
		public void StartTransaction(IsolationLevel isolationLevelToUse, string name)
		{
			_physicalTransaction = OpenConnection().BeginTransaction(isolationLevelToUse);
		}

		public void Commit()
		{
			_physicalTransaction.Commit();
			EndTransaction();
		}

		public void Rollback()
		{
			_physicalTransaction.Rollback();
			EndTransaction();
		}

		/// <summary>Rolls back a transaction still open and closes the connection.</summary>
		public void Dispose()
		{
			if(_physicalTransaction != null)
			{
				Rollback();
			}
			CloseConnection();
		}

		private delegate void CommandAction(SqliteCommand command, DynamicQueryEngine engine);

		/// <summary>Runs the action on a command of the open connection (and transaction); outside a transaction the
		/// connection is closed afterwards.</summary>
		private void Execute(CommandAction action)
		{
			try
			{
				using(SqliteCommand command = OpenConnection().CreateCommand())
				{
					command.Transaction = _physicalTransaction;
					action(command, new DynamicQueryEngine(_persistenceInfoProvider, command));
				}
			}
			finally
			{
				if(_physicalTransaction == null)
				{
					CloseConnection();
				}
			}
		}

		private SqliteConnection OpenConnection()
		{
			if(_activeConnection == null)
			{
				DbConnectionStringBuilder jetConnectionString = new DbConnectionStringBuilder();
				jetConnectionString.ConnectionString = _connectionString;
				SqliteConnectionStringBuilder sqliteConnectionString = new SqliteConnectionStringBuilder();
				// Backslashes, as the program writes paths for Windows, become this system's separator.
				sqliteConnectionString.DataSource = ((string)jetConnectionString["Data Source"]).Replace('\\', Path.DirectorySeparatorChar);
				sqliteConnectionString.FailIfMissing = true;
				_activeConnection = new SqliteConnection(sqliteConnectionString.ConnectionString);
				_activeConnection.Open();
			}
			return _activeConnection;
		}

		private void EndTransaction()
		{
			_physicalTransaction.Dispose();
			_physicalTransaction = null;
			CloseConnection();
		}

		private void CloseConnection()
		{
			if(_activeConnection != null)
			{
				_activeConnection.Dispose();
				_activeConnection = null;
			}
		}

		private static void ReadEntity(IDataRecord reader, IEntity2 entity)
		{
			for(int i = 0; i < entity.Fields.Count; i++)
			{
				EntityField2 field = (EntityField2)entity.Fields[i];
				field.AcceptValue(ConvertToType(reader.GetValue(i), field.DataType));
			}
			entity.IsNew = false;
			entity.IsDirty = false;
		}

		/// <summary>The value as the mapped type (SQLite gives Int64 for integers); null for a database null.</summary>
		private static object ConvertToType(object value, Type dataType)
		{
			if(value == null || value is DBNull)
			{
				return null;
			}
			Type targetType = Nullable.GetUnderlyingType(dataType) ?? dataType;
			return targetType.IsInstanceOfType(value) ? value : Convert.ChangeType(value, targetType, CultureInfo.InvariantCulture);
		}
	}
}
