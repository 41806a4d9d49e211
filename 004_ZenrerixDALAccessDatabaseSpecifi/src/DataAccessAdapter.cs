using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>Data access adapter class, which controls the complete database interaction with the database for all objects.</summary>
	/// <remarks>Use a DataAccessAdapter object solely per thread, and per connection. A DataAccessAdapter object contains 1 active connection
	/// and no thread-access scheduling code. This means that you need to create a new DataAccessAdapter object if you want to utilize
	/// in multiple threads a connection to the database.</remarks>
	public partial class DataAccessAdapter : DataAccessAdapterBase
	{
		/// <summary>CTor</summary>
		/// <param name="connectionString">The connection string to use when connecting to the database.</param>
		public DataAccessAdapter(string connectionString) : base(connectionString, PersistenceInfoProviderSingleton.GetInstance())
		{
		}
	}
}
