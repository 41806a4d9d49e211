using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	internal static class FieldInfoProviderSingleton
	{
		/// <summary>
		/// Built once by the static initializer, so every caller gets the same provider and field
		/// metadata is not loaded more than once.
		/// </summary>
		private static readonly IFieldInfoProvider _providerInstance = new FieldInfoProviderCore();

		/// <summary>Gets the singleton instance of the FieldInfoProviderCore</summary>
		/// <returns>Instance of the FieldInfoProvider</returns>
		public static IFieldInfoProvider GetInstance()
		{
			return _providerInstance;
		}
	}
}
