using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ResidenceStatuEntity</summary>
	public class ResidenceStatuFields
	{
		/// <summary>Creates a new ResidenceStatuEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// ResidenceStatuEntity is spelled as its index enum names it; the class and enum names
			// must stay matched for this to compile.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceStatuFieldIndex.Id);; }
		}
				/// <summary>Creates a new ResidenceStatuEntity.Status field instance</summary>
		public static EntityField2 Status
		{
			// Status is the only value column besides Id, so name lookups filter on this field.
			get { return (EntityField2)EntityFieldFactory.Create(ResidenceStatuFieldIndex.Status);; }
		}
	}
}
