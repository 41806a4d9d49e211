namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity EncouragementProfile1
	/// </summary>
	public class EncouragementProfile1Fields
	{
		/// <summary>
		/// Creates a new EntityField object which represents the Id field mapped onto database field 'Id'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: True. Identity: True.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Same factory pattern, indexed by EncouragementProfile1FieldIndex; each read returns
			// a fresh field object.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.Id); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Title field mapped onto database field 'Title'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.Title); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidOnline field mapped onto database field 'PaidOnline'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidOnline
		{
			// Each reward rule is a Boolean switch followed by AmountOn and PercentOn switches,
			// each paired with its Int32 value.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidOnline); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidOnlineAmountOn field mapped onto database field 'PaidOnlineAmountOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidOnlineAmountOn
		{
			// PaidOnlineAmountOn and PaidOnlinePercentOn are separate Boolean switches, so a query
			// must test the switch before reading PaidOnlineAmount or PaidOnlinePercent.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidOnlineAmountOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidOnlineAmount field mapped onto database field 'PaidOnlineAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidOnlineAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidOnlineAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidOnlinePercentOn field mapped onto database field 'PaidOnlinePercentOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidOnlinePercentOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidOnlinePercentOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidOnlinePercent field mapped onto database field 'PaidOnlinePercent'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidOnlinePercent
		{
			// Percent columns are Int32, so they hold whole percentages only.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidOnlinePercent); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDate field mapped onto database field 'PaidToDate'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDateDay field mapped onto database field 'PaidToDateDay'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDateDay
		{
			// PaidToDateDay is an Int32 day value tied to the PaidToDate rule.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDateDay); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDateAmountOn field mapped onto database field 'PaidToDateAmountOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDateAmountOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDateAmountOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDateAmount field mapped onto database field 'PaidToDateAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDateAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDateAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDatePercentOn field mapped onto database field 'PaidToDatePercentOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDatePercentOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDatePercentOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the PaidToDatePercent field mapped onto database field 'PaidToDatePercent'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaidToDatePercent
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.PaidToDatePercent); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the EnoughCreditOn field mapped onto database field 'EnoughCreditOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EnoughCreditOn
		{
			// The EnoughCredit rule follows the same switch-plus-value layout as PaidOnline and
			// PaidToDate.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.EnoughCreditOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the EnoughCreditAmountOn field mapped onto database field 'EnoughCreditAmountOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EnoughCreditAmountOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.EnoughCreditAmountOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the EnoughCreditAmount field mapped onto database field 'EnoughCreditAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EnoughCreditAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.EnoughCreditAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the EnoughCreditPercentOn field mapped onto database field 'EnoughCreditPercentOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EnoughCreditPercentOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.EnoughCreditPercentOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the EnoughCreditPercent field mapped onto database field 'EnoughCreditPercent'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EnoughCreditPercent
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.EnoughCreditPercent); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDealler field mapped onto database field 'GoodDealler'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDealler
		{
			// GoodDealler is used as spelled; its property and index names must stay identical to
			// the mapped column 'GoodDealler'.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDealler); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerMonths field mapped onto database field 'GoodDeallerMonths'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerMonths
		{
			// GoodDeallerMonths and GoodDeallerToDay are Int32 settings for the GoodDealler rule,
			// alongside its amount and percent values.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerMonths); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerToDay field mapped onto database field 'GoodDeallerToDay'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerToDay
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerToDay); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerAmountOn field mapped onto database field 'GoodDeallerAmountOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerAmountOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerAmountOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerAmount field mapped onto database field 'GoodDeallerAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerPercentOn field mapped onto database field 'GoodDeallerPercentOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerPercentOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerPercentOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the GoodDeallerPercent field mapped onto database field 'GoodDeallerPercent'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GoodDeallerPercent
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.GoodDeallerPercent); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the Description field mapped onto database field 'Description'.<br/>
		/// Type: System.String. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			// Description is a String column kept apart from Title.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.Description); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the MaxAmountOn field mapped onto database field 'MaxAmountOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxAmountOn
		{
			// MaxAmountOn and MaxPercentOn switch the MaxAmount and MaxPercent columns, each a
			// separate Int32 value with its own switch.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.MaxAmountOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the MaxAmount field mapped onto database field 'MaxAmount'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxAmount
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.MaxAmount); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the MaxPercentOn field mapped onto database field 'MaxPercentOn'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxPercentOn
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.MaxPercentOn); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the MaxPercent field mapped onto database field 'MaxPercent'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxPercent
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.MaxPercent); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the OnlyForWithoutDebtPerson field mapped onto database field 'OnlyForWithoutDebtPerson'.<br/>
		/// Type: System.Boolean. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OnlyForWithoutDebtPerson
		{
			// OnlyForWithoutDebtPerson is a profile-wide Boolean, separate from each rule's own
			// switches.
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.OnlyForWithoutDebtPerson); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertDate field mapped onto database field 'InsertDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.InsertDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the InsertPersonId field mapped onto database field 'InsertPersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.InsertPersonId); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdateDate field mapped onto database field 'UpdateDate'.<br/>
		/// Type: System.DateTime. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.UpdateDate); }
		}
		
		/// <summary>
		/// Creates a new EntityField object which represents the UpdatePersonId field mapped onto database field 'UpdatePersonId'.<br/>
		/// Type: System.Int32. <br/>
		/// Primary Key: False. Identity: False.
		/// </summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get	{ return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfile1FieldIndex.UpdatePersonId); }
		}
		
	}
}
