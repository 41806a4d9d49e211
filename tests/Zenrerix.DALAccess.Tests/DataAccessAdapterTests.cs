/*
 * Tests the generated data layer's DataAccessAdapter against a new SQLite database file per test
 * instance. The constructor builds the file by running Zenrerix.sql, and Dispose deletes it, so
 * each test sees only the script's rows plus its own. SaveNote and FetchNote create a new adapter
 * for each call. The tests cover identity on insert, updates of changed fields, delete, filtered
 * collection fetches, rollback, how nulls are read, and typed-view fetches.
 */
using System;
using System.Data;
using System.IO;
using Mono.Data.Sqlite;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Xunit;
using Zenrerix.DALAccess.DatabaseSpecific;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;

namespace Zenrerix.DALAccess.Tests
{
	/// <summary>The data layer through DataAccessAdapter, each test on a fresh database made from the shipped Zenrerix.sql.</summary>
	public class DataAccessAdapterTests : IDisposable
	{
		/// <summary>
		/// A new Guid names the file, so no two test instances share a database.
		/// </summary>
		private readonly string _file = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".db");
		private readonly string _connectionString;

		public DataAccessAdapterTests()
		{
			using(SqliteConnection connection = new SqliteConnection("Data Source=" + _file))
			{
				connection.Open();
				using(SqliteCommand command = connection.CreateCommand())
				{
					// The script must sit next to the test assembly, and all of its statements run
					// as one command.
					command.CommandText = File.ReadAllText(Path.Combine(Path.GetDirectoryName(typeof(DataAccessAdapterTests).Assembly.Location), "Zenrerix.sql"));
					command.ExecuteNonQuery();
				}
			}
			_connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _file + ";Jet OLEDB:Database Password=x";
		}

		public void Dispose()
		{
			File.Delete(_file);
		}

		private NoteEntity SaveNote(string title)
		{
			NoteEntity note = new NoteEntity();
			note.Title = title;
			note.ShowInStart = true;
			note.ReminderDaysBefore = 3;
			// Callers read Id right after this save, so the save with true must bring back the
			// identity the database assigned.
			new DataAccessAdapter(_connectionString).SaveEntity(note, true);
			return note;
		}

		private NoteEntity FetchNote(int id)
		{
			NoteEntity note = new NoteEntity(id);
			// A missing row fails the calling test here rather than returning an unfilled entity.
			Assert.True(new DataAccessAdapter(_connectionString).FetchEntity(note));
			return note;
		}

		[Fact]
		public void InsertTakesTheIdentityAndFetchReadsTheRowBack()
		{
			int first = SaveNote("a").Id;
			int second = SaveNote("b").Id;
			Assert.True(first > 0);
			// Consecutive inserts take consecutive identities: if the first note got 7, the second
			// must get 8.
			Assert.Equal(first + 1, second);
			NoteEntity note = FetchNote(second);
			Assert.Equal("b", note.Title);
			Assert.True(note.ShowInStart);
			Assert.Equal((short)3, note.ReminderDaysBefore);
			// No row can hold second + 1, because second was the last identity handed out.
			Assert.False(new DataAccessAdapter(_connectionString).FetchEntity(new NoteEntity(second + 1)));
		}

		[Fact]
		public void UpdateWritesOnlyTheChangedFields()
		{
			int id = SaveNote("title").Id;
			// Two independent copies of one row: if saving other also wrote its unchanged Title,
			// it would put "title" back over one's change.
			NoteEntity one = FetchNote(id);
			NoteEntity other = FetchNote(id);
			one.Title = "new title";
			Assert.True(new DataAccessAdapter(_connectionString).SaveEntity(one));
			other.Body = "new body";
			Assert.True(new DataAccessAdapter(_connectionString).SaveEntity(other));
			NoteEntity stored = FetchNote(id);
			Assert.Equal("new title", stored.Title);
			Assert.Equal("new body", stored.Body);
		}

		[Fact]
		public void DeleteRemovesTheRow()
		{
			int id = SaveNote("gone").Id;
			DataAccessAdapter adapter = new DataAccessAdapter(_connectionString);
			Assert.True(adapter.DeleteEntity(new NoteEntity(id)));
			Assert.False(adapter.FetchEntity(new NoteEntity(id)));
			// Deleting a row that is already gone reports false instead of throwing.
			Assert.False(adapter.DeleteEntity(new NoteEntity(id)));
		}

		[Fact]
		public void CollectionFetchKeepsTheRowsThatPassTheFilter()
		{
			DataAccessAdapter adapter = new DataAccessAdapter(_connectionString);
			// Three dates times two kinds gives six dues; kind 2 in month 1402/05 matches two of
			// them, 1402/05/01 and 1402/05/20.
			foreach(string date in new[] { "1402/05/01", "1402/05/20", "1402/06/01" })
			{
				foreach(int kind in new[] { 1, 2 })
				{
					DueEntity due = new DueEntity();
					due.DuesKindId = kind;
					due.DuesDate = date;
					due.Amount = 100;
					adapter.SaveEntity(due);
				}
			}
			// As the dashboard's widget builds it: the kind as a string, the month as a LIKE pattern.
			EntityCollection<DueEntity> dues = new EntityCollection<DueEntity>();
			RelationPredicateBucket bucket = new RelationPredicateBucket();
			PredicateExpression predicate = new PredicateExpression();
			predicate.Add(DueFields.DuesKindId == "2");
			predicate.Add(DueFields.DuesDate % "1402/05/%");
			bucket.PredicateExpression.Add(predicate);
			adapter.FetchEntityCollection(dues, bucket);
			Assert.Equal(2, dues.Count);
			foreach(DueEntity due in dues)
			{
				Assert.Equal(2, due.DuesKindId);
				Assert.StartsWith("1402/05/", due.DuesDate);
				// Paid was never set, so it reads as false.
				Assert.False(due.Paid);
			}
		}

		[Fact]
		public void RollbackUndoesTheTransaction()
		{
			DataAccessAdapter adapter = new DataAccessAdapter(_connectionString);
			adapter.StartTransaction(IsolationLevel.ReadCommitted, "test");
			NoteEntity note = new NoteEntity();
			note.Title = "not kept";
			adapter.SaveEntity(note, true);
			// Inside the transaction the same adapter sees its own uncommitted insert.
			Assert.True(adapter.FetchEntity(new NoteEntity(note.Id)));
			adapter.Rollback();
			Assert.False(adapter.FetchEntity(new NoteEntity(note.Id)));
		}

		[Fact]
		public void NullStringsReadAsEmptyAndNullNumbersAsNull()
		{
			// No field is set, so Title, InsertPersonId and ShowInStart are stored empty.
			NoteEntity note = new NoteEntity();
			new DataAccessAdapter(_connectionString).SaveEntity(note, true);
			NoteEntity stored = FetchNote(note.Id);
			Assert.Equal("", stored.Title);
			Assert.Null(stored.InsertPersonId);
			Assert.False(stored.ShowInStart);
		}

		[Fact]
		public void TypedViewHoldsTheFilteredRowsOfItsTable()
		{
			Person1TypedView persons = new Person1TypedView();
			RelationPredicateBucket bucket = new RelationPredicateBucket();
			bucket.PredicateExpression.Add(Person1Fields.UserName == "administrator");
			new DataAccessAdapter(_connectionString).FetchTypedView(persons, bucket);
			// The script is expected to hold exactly one person with this user name.
			Assert.Equal(1, persons.Count);
			Person1Row administrator = (Person1Row)persons.Rows[0];
			Assert.Equal("<PASSWORD>", administrator.Password);
			Assert.True(administrator.IsInsertDateNull());
		}
	}
}
