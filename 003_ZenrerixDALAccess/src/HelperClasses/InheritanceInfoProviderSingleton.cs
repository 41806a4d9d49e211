using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>singleton implementation of the InheritanceInfoProvider</summary>
	public static class InheritanceInfoProviderSingleton
	{
		/// <summary>The singleton's implementation member</summary>
		private static readonly IInheritanceInfoProvider _providerInstance = new InheritanceInfoProviderCore();

		/// <summary>Gets the singleton instance of the InheritanceInfoProviderCore</summary>
		/// <returns>Instance of the InheritanceInfoProvider.</returns>
		public static IInheritanceInfoProvider GetInstance()
		{
			// Always returns the one instance built in the static initializer, so hierarchy data
			// is built once per AppDomain.
			return _providerInstance;
		}
	}
}
