namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyRecordingTimeTypeEntity</summary>
	public class PenaltyRecordingTimeTypeFields
	{
		/// <summary>Creates a new PenaltyRecordingTimeTypeEntity.Id field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Only Id and Title are exposed for this entity, each through
			// PenaltyRecordingTimeTypeFieldIndex.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyRecordingTimeTypeFieldIndex.Id);}
		}

		/// <summary>Creates a new PenaltyRecordingTimeTypeEntity.Title field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyRecordingTimeTypeFieldIndex.Title);}
		}
	}
}
