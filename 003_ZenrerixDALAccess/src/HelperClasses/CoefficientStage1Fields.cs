namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CoefficientStageEntity</summary>
	public class CoefficientStage1Fields
	{
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'StageNo'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StageNo { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.StageNo);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'StageValue'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StageValue { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.StageValue);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'GroupId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.GroupId);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.InsertDate);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new CoefficientStage1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(CoefficientStage1FieldIndex.UpdatePersonId);}}
	}
}
