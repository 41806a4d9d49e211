namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyProfile1</summary>
	public class PenaltyProfile1Fields
	{
		/// <summary>Creates a new PenaltyProfile1Fields Class</summary>
		public PenaltyProfile1Fields()
		{
		}
		/// <summary>Gets the Id field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Id); }}
		/// <summary>Gets the Title field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Title); }}
		/// <summary>Gets the Description field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Description); }}
		/// <summary>Gets the Active field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Active); }}
		/// <summary>Gets the NopenaltyForEmptyUnits field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NopenaltyForEmptyUnits { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.NopenaltyForEmptyUnits); }}
		/// <summary>Gets the OnlyForLastDues field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OnlyForLastDues { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.OnlyForLastDues); }}
		/// <summary>Gets the AfterSpecifiedDeadline field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AfterSpecifiedDeadline { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.AfterSpecifiedDeadline); }}
		/// <summary>Gets the PaymentDeadlineDays field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentDeadlineDays { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.PaymentDeadlineDays); }}
		/// <summary>Gets the MonthlyOrDaily field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MonthlyOrDaily { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.MonthlyOrDaily); }}
		/// <summary>Gets the AmountOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AmountOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.AmountOn); }}
		/// <summary>Gets the Amount field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Amount); }}
		/// <summary>Gets the PercentOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PercentOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.PercentOn); }}
		/// <summary>Gets the Percent field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Percent { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.Percent); }}
		/// <summary>Gets the NumberOfOccurrenceOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfOccurrenceOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.NumberOfOccurrenceOn); }}
		/// <summary>Gets the NumberOfOccurrence field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfOccurrence { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.NumberOfOccurrence); }}
		/// <summary>Gets the MaxForEndOfMonthOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxForEndOfMonthOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.MaxForEndOfMonthOn); }}
		/// <summary>Gets the MaxForEndOfYearOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxForEndOfYearOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.MaxForEndOfYearOn); }}
		/// <summary>Gets the ValidDateFromOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateFromOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidDateFromOn); }}
		/// <summary>Gets the ValidDateFrom field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateFrom { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidDateFrom); }}
		/// <summary>Gets the ValidDateToOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateToOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidDateToOn); }}
		/// <summary>Gets the ValidDateTo field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateTo { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidDateTo); }}
		/// <summary>Gets the ValidAmountFromOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountFromOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidAmountFromOn); }}
		/// <summary>Gets the ValidAmountFrom field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountFrom { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidAmountFrom); }}
		/// <summary>Gets the ValidAmountToOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountToOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidAmountToOn); }}
		/// <summary>Gets the ValidAmountTo field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountTo { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.ValidAmountTo); }}
		/// <summary>Gets the TotalDuesFromOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesFromOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.TotalDuesFromOn); }}
		/// <summary>Gets the TotalDuesFrom field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesFrom { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.TotalDuesFrom); }}
		/// <summary>Gets the TotalDuesToOn field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesToOn { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.TotalDuesToOn); }}
		/// <summary>Gets the TotalDuesTo field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesTo { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.TotalDuesTo); }}
		/// <summary>Gets the InsertDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.InsertDate); }}
		/// <summary>Gets the InsertPersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.InsertPersonId); }}
		/// <summary>Gets the UpdateDate field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.UpdateDate); }}
		/// <summary>Gets the UpdatePersonId field</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create((System.Enum)PenaltyProfile1FieldIndex.UpdatePersonId); }}
	}
}
