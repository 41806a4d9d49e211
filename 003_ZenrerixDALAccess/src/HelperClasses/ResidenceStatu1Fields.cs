using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ResidenceStatu1Entity</summary>
	public class ResidenceStatu1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each access returns a new field instance from the factory, and the cast throws if
			// that instance is not an EntityField2.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceStatu1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'Status' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Status
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceStatu1FieldIndex.Status);}
		}
	}
}
