namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity DuesType1
	/// </summary>
	public class DuesType1Fields
	{
		/// <summary>
		/// Creates a new EntityField object which represents the Id field mapped onto database field 'Id'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: True. Identity: True.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Same factory pattern, indexed by DuesType1FieldIndex; DuesKind1.DuesTypeId refers to
			// this Id.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.Id); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Title field mapped onto database field 'Title'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			// Title is the only descriptive column on this entity; the rest is the key and audit
			// data.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.Title); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertDate field mapped onto database field 'InsertDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// InsertDate and UpdateDate are DateTime and InsertPersonId and UpdatePersonId are
			// Int32, matching the audit columns on the other entities.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.InsertDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertPersonId field mapped onto database field 'InsertPersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.InsertPersonId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdateDate field mapped onto database field 'UpdateDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.UpdateDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdatePersonId field mapped onto database field 'UpdatePersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(DuesType1FieldIndex.UpdatePersonId); }
		}
		
	}
}
