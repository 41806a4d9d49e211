using System;

using System.Data.SqlTypes;

using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess
{
	/// <summary>Meta-data class representing the fields of the EncouragementProfileForDuesTypeAndKindInGroup1 entity</summary>
	public enum EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex
	{
		/// <summary>Field Id</summary>
		Id,
		///<summary>Field Active</summary>
		Active,
		///<summary>Field EncouragementProfileId</summary>
		EncouragementProfileId,
		///<summary>Field DuesTypeId</summary>
		DuesTypeId,
		///<summary>Field DuesKindId</summary>
		DuesKindId,
		///<summary>Field GroupId</summary>
		GroupId,
		///<summary>Field InsertDate</summary>
		InsertDate,
		///<summary>Field InsertPersonId</summary>
		InsertPersonId,
		///<summary>Field UpdateDate</summary>
		UpdateDate,
		///<summary>Field UpdatePersonId</summary>
		UpdatePersonId,
		/// <summary>All Fields</summary>
		AmountOfFields
	}
	/// <summary>Meta-data class representing the fields of the EncouragementProfileForDuesTypeAndKindInGroup entity</summary>
	public enum EncouragementProfileForDuesTypeAndKindInGroupFieldIndex
	{
		///<summary>Field Active</summary>
		Active,
		///<summary>Field DuesKindId</summary>
		DuesKindId,
		///<summary>Field DuesTypeId</summary>
		DuesTypeId,
		///<summary>Field EncouragementProfileId</summary>
		EncouragementProfileId,
		///<summary>Field GroupId</summary>
		GroupId,
		///<summary>Field Id</summary>
		Id,
		///<summary>Field InsertDate</summary>
		InsertDate,
		///<summary>Field InsertPersonId</summary>
		InsertPersonId,
		///<summary>Field UpdateDate</summary>
		UpdateDate,
		///<summary>Field UpdatePersonId</summary>
		UpdatePersonId,
		/// <summary>All Fields</summary>
		AmountOfFields
	}
	/// <summary>Meta-data class representing the fields of the EncouragementProfile entity</summary>
	public enum EncouragementProfileFieldIndex
	{
		///<summary>Field Description</summary>
		Description,
		///<summary>Field EnoughCreditAmount</summary>
		EnoughCreditAmount,
		///<summary>Field EnoughCreditAmountOn</summary>
		EnoughCreditAmountOn,
		///<summary>Field EnoughCreditOn</summary>
		EnoughCreditOn,
		///<summary>Field EnoughCreditPercent</summary>
		EnoughCreditPercent,
		///<summary>Field EnoughCreditPercentOn</summary>
		EnoughCreditPercentOn,
		///<summary>Field GoodDealler</summary>
		GoodDealler,
		///<summary>Field GoodDeallerAmount</summary>
		GoodDeallerAmount,
		///<summary>Field GoodDeallerAmountOn</summary>
		GoodDeallerAmountOn,
		///<summary>Field GoodDeallerMonths</summary>
		GoodDeallerMonths,
		///<summary>Field GoodDeallerPercent</summary>
		GoodDeallerPercent,
		///<summary>Field GoodDeallerPercentOn</summary>
		GoodDeallerPercentOn,
		///<summary>Field GoodDeallerToDay</summary>
		GoodDeallerToDay,
		///<summary>Field Id</summary>
		Id,
		///<summary>Field InsertDate</summary>
		InsertDate,
		///<summary>Field InsertPersonId</summary>
		InsertPersonId,
		///<summary>Field MaxAmount</summary>
		MaxAmount,
		///<summary>Field MaxAmountOn</summary>
		MaxAmountOn,
		///<summary>Field MaxPercent</summary>
		MaxPercent,
		///<summary>Field MaxPercentOn</summary>
		MaxPercentOn,
		///<summary>Field OnlyForWithoutDebtPerson</summary>
		OnlyForWithoutDebtPerson,
		///<summary>Field PaidOnline</summary>
		PaidOnline,
		///<summary>Field PaidOnlineAmount</summary>
		PaidOnlineAmount,
		///<summary>Field PaidOnlineAmountOn</summary>
		PaidOnlineAmountOn,
		///<summary>Field PaidOnlinePercent</summary>
		PaidOnlinePercent,
		///<summary>Field PaidOnlinePercentOn</summary>
		PaidOnlinePercentOn,
		///<summary>Field PaidToDate</summary>
		PaidToDate,
		///<summary>Field PaidToDateAmount</summary>
		PaidToDateAmount,
		///<summary>Field PaidToDateAmountOn</summary>
		PaidToDateAmountOn,
		///<summary>Field PaidToDateDay</summary>
		PaidToDateDay,
		///<summary>Field PaidToDatePercent</summary>
		PaidToDatePercent,
		///<summary>Field PaidToDatePercentOn</summary>
		PaidToDatePercentOn,
		///<summary>Field Title</summary>
		Title,
		///<summary>Field UpdateDate</summary>
		UpdateDate,
		///<summary>Field UpdatePersonId</summary>
		UpdatePersonId,
		/// <summary>All Fields</summary>
		AmountOfFields
	}

	/// <summary>Enum definition for all entities in the model.</summary>
	public enum EntityType
	{
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AccountEntity=0,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AccountTransferEntity=1,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AsnadEntity=2,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AssetEntity=3,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AssetHistoryEntity=4,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AssetSerialEntity=5,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		AssetTypeEntity=6,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CallEntity=7,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CheckBookEntity=8,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CoefficientStageEntity=9,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ContractEntity=10,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ContractPeriodicServiceEntity=11,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ContractTypeEntity=12,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CostEntity=13,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CostKindEntity=14,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CostPriceRangeEntity=15,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CostTypeEntity=16,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		CreditLockEntity=17,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		DiscountEntity=18,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		DueEntity=19,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		DuesKindEntity=20,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		DuesPenaltyProfileStatuEntity=21,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		DuesTypeEntity=22,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		EncouragementProfileEntity=23,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		EncouragementProfileForDuesTypeAndKindInGroupEntity=24,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExpensePaymentHistoryEntity=25,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExpenseTypeDivisionMethodEntity=26,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExpenseTypeUnitEntity=27,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExpenseUnitPortionBasedOnParameterEntity=28,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExpenseUnitUsageHistoryEntity=29,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ExtraTransactionEntity=30,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		GrantedLoanEntity=31,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		GroupEntity=32,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		GuaranteeChequeEntity=33,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		IncomeTypeEntity=34,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		IssuedChequeEntity=35,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		LogEntity=36,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		MessageTemplateEntity=37,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		MessageTypeEntity=38,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		MonthlyChargeFormulaEntity=39,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		MonthlyChargeFormulaUnitAssetEntity=40,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		NoteEntity=41,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PenaltyDueEntity=42,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PenaltyProfileEntity=43,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PenaltyProfileForDuesTypeAndKindInGroupEntity=44,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PenaltyRecordingTimeTypeEntity=45,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PersonEntity=46,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PersonAssetEntity=47,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PersonAssetTypeEntity=48,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PersonRoleEntity=49,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PersonUnitEntity=50,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		PrePaymentEntity=51,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ProjectEntity=52,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ReceivedChequeEntity=53,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ReceivedLoanEntity=54,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RecMoneyEntity=55,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RecMoneyDetailEntity=56,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RecurringCostEntity=57,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RecurringDueEntity=58,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ResidenceRecordEntity=59,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		ResidenceStatuEntity=60,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RoleEntity=61,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		RoleSectionAccessEntity=62,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		SectionEntity=63,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		SettingEntity=64,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		SmslogEntity=65,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		UnitEntity=66,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		UnitAssetEntity=67,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		UnitAssetChargeDetailEntity=68,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		UnitAssetTypeEntity=69,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		VirtualAccountEntity=70,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		VirtualAccountForCostTypeAndKindEntity=71,
		/// <summary>Member of model: Zenrerix âEntities</summary>
		VirtualAccountForDuesTypeAndKindEntity=72,
	};
}
