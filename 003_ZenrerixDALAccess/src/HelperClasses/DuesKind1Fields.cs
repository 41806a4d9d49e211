namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DuesKind1
	/// </summary>
	public class DuesKind1Fields
	{
		/// <summary>
		/// Creates a new EntityField object which represents the Id field mapped onto database field 'Id'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: True. Identity: True.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Same pattern as Due1Fields: a new field object is created on each read through the
			// shared factory, indexed by DuesKind1FieldIndex.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.Id); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Title field mapped onto database field 'Title'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.Title); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Group field mapped onto database field 'Group'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Group
		{
			// Group and TopGroup are both Boolean flags on the kind; queries on grouping need to
			// check them separately.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.Group); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the TopGroup field mapped onto database field 'TopGroup'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TopGroup
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.TopGroup); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the IsSystematic field mapped onto database field 'IsSystematic'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic
		{
			// IsSystematic exists both here and on Due1, so a filter on it must say which entity's
			// column is meant.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.IsSystematic); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the HavePenalty field mapped onto database field 'HavePenalty'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 HavePenalty
		{
			// HavePenalty marks at kind level whether penalties apply; the per-due NoPenalty flag
			// is a separate column.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.HavePenalty); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the DuesTypeId field mapped onto database field 'DuesTypeId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId
		{
			// DuesTypeId is the link to DuesType1.Id, so dues reach their type through their kind.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.DuesTypeId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertDate field mapped onto database field 'InsertDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.InsertDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertPersonId field mapped onto database field 'InsertPersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.InsertPersonId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdateDate field mapped onto database field 'UpdateDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.UpdateDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdatePersonId field mapped onto database field 'UpdatePersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesKind1FieldIndex.UpdatePersonId); }
		}
		
	}
}
