namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity IncomeTypeEntity</summary>
	public class IncomeType1Fields
	{
		/// <summary>Creates a new IncomeType1Fields.IncomeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeId
		{
			// This entity's key is named IncomeId, not Id, so generic code that looks for an Id
			// field will find none here.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IncomeType1FieldIndex.IncomeId);}
		}
		/// <summary>Creates a new IncomeType1Fields.IncomeName field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeName
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IncomeType1FieldIndex.IncomeName);}
		}
		/// <summary>Creates a new IncomeType1Fields.IncomeGroup field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeGroup
		{
			// IncomeGroup and IncomeTopGroup are separate indices, so filtering by one level of
			// grouping leaves the other open.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IncomeType1FieldIndex.IncomeGroup);}
		}
		/// <summary>Creates a new IncomeType1Fields.IncomeTopGroup field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeTopGroup
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IncomeType1FieldIndex.IncomeTopGroup);}
		}
		/// <summary>Creates a new IncomeType1Fields.IsSystematic field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic
		{
			// IsSystematic is resolved through IncomeType1FieldIndex like the other fields here.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(IncomeType1FieldIndex.IsSystematic);}
		}
	}
}
