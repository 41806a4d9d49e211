namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity Due1
	/// </summary>
	public class Due1Fields
	{
		/// <summary>
		/// Creates a new EntityField object which represents the Id field mapped onto database field 'Id'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: True. Identity: True.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read calls the factory again, so every access yields a separate field object;
			// setting an alias or expression on one does not carry over to the next read of this
			// property.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.Id); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the AdditionalTitle field mapped onto database field 'AdditionalTitle'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AdditionalTitle
		{
			// The cast to EntityField2 is needed because the factory result is used as the
			// adapter-style field type in predicates and sort clauses.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.AdditionalTitle); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the DuesDate field mapped onto database field 'DuesDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesDate
		{
			// DuesDate and PaymentDeadline are separate columns, so filters on when a due was
			// raised and when it must be paid have to pick the right one.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.DuesDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Paid field mapped onto database field 'Paid'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Paid
		{
			// Paid is kept apart from PaidAmount, so a query on one flag need not agree with a
			// comparison of the two amounts.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.Paid); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Amount field mapped onto database field 'Amount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount and PaidAmount are both Int32, so comparing them in a predicate needs no
			// conversion; a partly paid due is one where PaidAmount is below Amount.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.Amount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidAmount field mapped onto database field 'PaidAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.PaidAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidDate field mapped onto database field 'PaidDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.PaidDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UnitIdnew field mapped onto database field 'UnitIdnew'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// The property name here must match the Due1FieldIndex member exactly; renaming one
			// without the other breaks the build.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.UnitIdnew); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PersonId field mapped onto database field 'PersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.PersonId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PersonUnitId field mapped onto database field 'PersonUnitId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId
		{
			// PersonId and PersonUnitId are separate Int32 columns, so filtering by one does not
			// restrict the other.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.PersonUnitId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the IsSystematic field mapped onto database field 'IsSystematic'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsSystematic
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.IsSystematic); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Shared field mapped onto database field 'Shared'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Shared
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.Shared); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the NoPenalty field mapped onto database field 'NoPenalty'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NoPenalty
		{
			// NoPenalty on a single due sits alongside HavePenalty on its kind, so penalty queries
			// may need to check both tables.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.NoPenalty); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Comments field mapped onto database field 'Comments'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comments
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.Comments); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the DuesKindId field mapped onto database field 'DuesKindId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId
		{
			// DuesKindId is the link to DuesKind1.Id and is the column to use when joining dues to
			// their kind.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.DuesKindId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the CostId field mapped onto database field 'CostId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.CostId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaymentDeadline field mapped onto database field 'PaymentDeadline'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentDeadline
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.PaymentDeadline); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GroupId field mapped onto database field 'GroupId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.GroupId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertDate field mapped onto database field 'InsertDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The four audit fields here follow the same pattern as on the other entities, so
			// shared audit filters can be written the same way for each.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.InsertDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertPersonId field mapped onto database field 'InsertPersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.InsertPersonId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdateDate field mapped onto database field 'UpdateDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.UpdateDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdatePersonId field mapped onto database field 'UpdatePersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Due1FieldIndex.UpdatePersonId); }
		}
		
	}
}
