namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DuesPenaltyProfileStatu1
	/// </summary>
	public class DuesPenaltyProfileStatu1Fields
	{
		/// <summary>
		/// Creates a new EntityField object which represents the Id field mapped onto database field 'Id'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: True. Identity: True.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Same factory pattern, indexed by DuesPenaltyProfileStatu1FieldIndex; each read
			// returns a fresh field object.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesPenaltyProfileStatu1FieldIndex.Id); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the DuesId field mapped onto database field 'DuesId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			// DuesId and PenaltyProfileId together link one due to one penalty profile in this
			// status row.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesPenaltyProfileStatu1FieldIndex.DuesId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PenaltyProfileId field mapped onto database field 'PenaltyProfileId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PenaltyProfileId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesPenaltyProfileStatu1FieldIndex.PenaltyProfileId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the LastPenaltyDate field mapped onto database field 'LastPenaltyDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LastPenaltyDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesPenaltyProfileStatu1FieldIndex.LastPenaltyDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the NumberOfOccurrence field mapped onto database field 'NumberOfOccurrence'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfOccurrence
		{
			// NumberOfOccurrence is an Int32 count kept with LastPenaltyDate, so both are read
			// together when tracking repeated penalties.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesPenaltyProfileStatu1FieldIndex.NumberOfOccurrence); }
		}
		
	}
}
