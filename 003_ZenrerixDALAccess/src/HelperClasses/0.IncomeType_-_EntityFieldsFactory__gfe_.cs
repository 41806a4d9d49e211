using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity IncomeTypeEntity</summary>
	public class IncomeTypeFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field IncomeGroup.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeGroup 
		{
			// Each read goes through EntityFieldFactory.Create with an IncomeTypeFieldIndex value.
			// The cast to EntityField2 fails at run time if the factory returns any other type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IncomeTypeFieldIndex.IncomeGroup);}
		}

		/// <summary>Gets the EntityField2 object for the field IncomeId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeId 
		{
			// This class has no Id property; IncomeId is the field built from
			// IncomeTypeFieldIndex.IncomeId.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IncomeTypeFieldIndex.IncomeId);}
		}

		/// <summary>Gets the EntityField2 object for the field IncomeName.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeName 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IncomeTypeFieldIndex.IncomeName);}
		}

		/// <summary>Gets the EntityField2 object for the field IncomeTopGroup.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncomeTopGroup 
		{
			// IncomeGroup and IncomeTopGroup are separate fields with separate index values.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IncomeTypeFieldIndex.IncomeTopGroup);}
		}

		/// <summary>Gets the EntityField2 object for the field IsSystematic.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(IncomeTypeFieldIndex.IsSystematic);}
		}
		#endregion
	}
}
