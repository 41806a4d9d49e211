namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyRecordingTimeType1</summary>
	public class PenaltyRecordingTimeType1Fields
	{
		/// <summary>Creates a new PenaltyRecordingTimeType1Fields Class</summary>
		public PenaltyRecordingTimeType1Fields()
		{
		}
		/// <summary>Gets the Id field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyRecordingTimeType1FieldIndex.Id); }}
		/// <summary>Gets the Title field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyRecordingTimeType1FieldIndex.Title); }}
	}
}
