/*
 * Registers the field metadata of the entities and typed views listed in Init, so that the LLBLGen
 * Pro runtime can look up each field's .NET type, key, read-only and nullability flags, length,
 * scale and precision by element name and field index. The constructor runs Init, which sizes the
 * store and then calls one registration method per element, entities first and typed views after.
 * Last, it builds the per-element field structures with the inheritance info. Each entity method
 * ties that element's field-index enum to its name, then adds one info per field, taking the slot
 * from that enum. All of this state lives in the FieldInfoProviderBase base class.
 */
using System;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Provides the field info objects of all entities and typed views</summary>
	internal partial class FieldInfoProviderCore : SD.LLBLGen.Pro.ORMSupportClasses.FieldInfoProviderBase
	{
		#region Class Constructor

		/// <summary>Initializes a new instance of the <see cref="FieldInfoProviderCore"/> class.</summary>
		internal FieldInfoProviderCore()
		{
			// Init runs inside the constructor, so a provider that finishes construction already
			// holds every registration and the built field structures. If any registration throws,
			// the exception leaves the constructor and no provider instance is produced.
			Init();
		}
		#endregion

		/// <summary>Method which initializes all internal datastructures, like specific elementdatastructures and the entityhierarchy datastructure</summary>
		private void Init()
		{
			// The 146 passed here equals the number of registration calls below: 73 entity calls
			// plus 73 typed-view calls. Adding or removing an element changes that total, so this
			// argument and the call list have to be kept in step.
			InitClass( 146 );
			// The entity registrations run first, one call per entity, in alphabetical order of
			// entity name from Account to VirtualAccountForDuesTypeAndKind. Each call adds one
			// enum mapping and that entity's field infos to the shared base-class store.
			InitAccountEntityInfos();

			// Each remaining call in this run follows the same pattern as the Account call above.
			// A new entity needs its own method in this class and a call in this list before
			// ConstructElementFieldStructures runs.
			InitAccountTransferEntityInfos();

			InitAsnadEntityInfos();

			InitAssetEntityInfos();

			InitAssetHistoryEntityInfos();

			InitAssetSerialEntityInfos();

			InitAssetTypeEntityInfos();

			InitCallEntityInfos();

			InitCheckBookEntityInfos();

			InitCoefficientStageEntityInfos();

			InitContractEntityInfos();

			InitContractPeriodicServiceEntityInfos();

			InitContractTypeEntityInfos();

			InitCostEntityInfos();

			InitCostKindEntityInfos();

			InitCostPriceRangeEntityInfos();

			InitCostTypeEntityInfos();

			InitCreditLockEntityInfos();

			InitDiscountEntityInfos();

			InitDueEntityInfos();

			InitDuesKindEntityInfos();

			InitDuesPenaltyProfileStatuEntityInfos();

			InitDuesTypeEntityInfos();

			InitEncouragementProfileEntityInfos();

			InitEncouragementProfileForDuesTypeAndKindInGroupEntityInfos();

			InitExpensePaymentHistoryEntityInfos();

			InitExpenseTypeDivisionMethodEntityInfos();

			InitExpenseTypeUnitEntityInfos();

			InitExpenseUnitPortionBasedOnParameterEntityInfos();

			InitExpenseUnitUsageHistoryEntityInfos();

			InitExtraTransactionEntityInfos();

			InitGrantedLoanEntityInfos();

			InitGroupEntityInfos();

			InitGuaranteeChequeEntityInfos();

			InitIncomeTypeEntityInfos();

			InitIssuedChequeEntityInfos();

			InitLogEntityInfos();

			InitMessageTemplateEntityInfos();

			InitMessageTypeEntityInfos();

			InitMonthlyChargeFormulaEntityInfos();

			InitMonthlyChargeFormulaUnitAssetEntityInfos();

			InitNoteEntityInfos();

			InitPenaltyDueEntityInfos();

			InitPenaltyProfileEntityInfos();

			InitPenaltyProfileForDuesTypeAndKindInGroupEntityInfos();

			InitPenaltyRecordingTimeTypeEntityInfos();

			InitPersonEntityInfos();

			InitPersonAssetEntityInfos();

			InitPersonAssetTypeEntityInfos();

			InitPersonRoleEntityInfos();

			InitPersonUnitEntityInfos();

			InitPrePaymentEntityInfos();

			InitProjectEntityInfos();

			InitReceivedChequeEntityInfos();

			InitReceivedLoanEntityInfos();

			InitRecMoneyEntityInfos();

			InitRecMoneyDetailEntityInfos();

			InitRecurringCostEntityInfos();

			InitRecurringDueEntityInfos();

			InitResidenceRecordEntityInfos();

			InitResidenceStatuEntityInfos();

			InitRoleEntityInfos();

			InitRoleSectionAccessEntityInfos();

			InitSectionEntityInfos();

			InitSettingEntityInfos();

			InitSmslogEntityInfos();

			InitUnitEntityInfos();

			InitUnitAssetEntityInfos();

			InitUnitAssetChargeDetailEntityInfos();

			InitUnitAssetTypeEntityInfos();

			InitVirtualAccountEntityInfos();

			InitVirtualAccountForCostTypeAndKindEntityInfos();

			// This is the last entity registration. The typed-view registrations start on the next
			// line.
			InitVirtualAccountForDuesTypeAndKindEntityInfos();
			// The typed-view registrations mirror the entity list one to one and in the same
			// order, each name carrying the 1 suffix as it stands. There are 73 of them, which
			// together with the 73 entity calls gives the 146 passed to InitClass.
			InitAccount1TypedViewInfos();

			InitAccountTransfer1TypedViewInfos();

			InitAsnad1TypedViewInfos();

			InitAsset1TypedViewInfos();

			InitAssetHistory1TypedViewInfos();

			InitAssetSerial1TypedViewInfos();

			InitAssetType1TypedViewInfos();

			InitCall1TypedViewInfos();

			InitCheckBook1TypedViewInfos();

			InitCoefficientStage1TypedViewInfos();

			InitContract1TypedViewInfos();

			InitContractPeriodicService1TypedViewInfos();

			InitContractType1TypedViewInfos();

			InitCost1TypedViewInfos();

			InitCostKind1TypedViewInfos();

			InitCostPriceRange1TypedViewInfos();

			InitCostType1TypedViewInfos();

			InitCreditLock1TypedViewInfos();

			InitDiscount1TypedViewInfos();

			InitDue1TypedViewInfos();

			InitDuesKind1TypedViewInfos();

			InitDuesPenaltyProfileStatu1TypedViewInfos();

			InitDuesType1TypedViewInfos();

			InitEncouragementProfile1TypedViewInfos();

			InitEncouragementProfileForDuesTypeAndKindInGroup1TypedViewInfos();

			InitExpensePaymentHistory1TypedViewInfos();

			InitExpenseTypeDivisionMethod1TypedViewInfos();

			InitExpenseTypeUnit1TypedViewInfos();

			InitExpenseUnitPortionBasedOnParameter1TypedViewInfos();

			InitExpenseUnitUsageHistory1TypedViewInfos();

			InitExtraTransaction1TypedViewInfos();

			InitGrantedLoan1TypedViewInfos();

			InitGroup1TypedViewInfos();

			InitGuaranteeCheque1TypedViewInfos();

			InitIncomeType1TypedViewInfos();

			InitIssuedCheque1TypedViewInfos();

			InitLog1TypedViewInfos();

			InitMessageTemplate1TypedViewInfos();

			InitMessageType1TypedViewInfos();

			InitMonthlyChargeFormula1TypedViewInfos();

			InitMonthlyChargeFormulaUnitAsset1TypedViewInfos();

			InitNote1TypedViewInfos();

			InitPenaltyDue1TypedViewInfos();

			InitPenaltyProfile1TypedViewInfos();

			InitPenaltyProfileForDuesTypeAndKindInGroup1TypedViewInfos();

			InitPenaltyRecordingTimeType1TypedViewInfos();

			InitPerson1TypedViewInfos();

			InitPersonAsset1TypedViewInfos();

			InitPersonAssetType1TypedViewInfos();

			InitPersonRole1TypedViewInfos();

			InitPersonUnit1TypedViewInfos();

			InitPrePayment1TypedViewInfos();

			InitProject1TypedViewInfos();

			InitReceivedCheque1TypedViewInfos();

			InitReceivedLoan1TypedViewInfos();

			InitRecMoney1TypedViewInfos();

			InitRecMoneyDetail1TypedViewInfos();

			InitRecurringCost1TypedViewInfos();

			InitRecurringDue1TypedViewInfos();

			InitResidenceRecord1TypedViewInfos();

			InitResidenceStatu1TypedViewInfos();

			InitRole1TypedViewInfos();

			InitRoleSectionAccess1TypedViewInfos();

			InitSection1TypedViewInfos();

			InitSetting1TypedViewInfos();

			InitSmslog1TypedViewInfos();

			InitUnit1TypedViewInfos();

			InitUnitAsset1TypedViewInfos();

			InitUnitAssetChargeDetail1TypedViewInfos();

			InitUnitAssetType1TypedViewInfos();

			InitVirtualAccount1TypedViewInfos();

			InitVirtualAccountForCostTypeAndKind1TypedViewInfos();

			// This is the last typed-view registration, so from here on every element counted in
			// the InitClass total has been added.
			InitVirtualAccountForDuesTypeAndKind1TypedViewInfos();

			// This call comes after all 146 registrations, so the structures it builds from the
			// registered field infos and the inheritance info cover every element. A registration
			// placed after this line would not be part of what it constructs.
			this.ConstructElementFieldStructures(InheritanceInfoProviderSingleton.GetInstance());
		}


		/// <summary>Inits AccountEntity's FieldInfo objects</summary>
		private void InitAccountEntityInfos()
		{
			// This registers AccountFieldIndex as the index enum for the name "AccountEntity". The
			// same string is the first argument of each field-info call that follows. A typo in
			// either place would file the fields under a name that the enum mapping does not use.
			base.AddFieldIndexEnumForElementName(typeof(AccountFieldIndex), "AccountEntity");
			// The arguments are: element name, field name, .NET type, then four flags in the order
			// primary key, foreign key, read-only and nullable, then the slot taken from the enum,
			// max length, scale and precision. For example, Enabled is a Boolean with all four
			// flags false, which makes it a required non-key field, and it has length 2 with scale
			// and precision 0. Every Boolean field in this class uses length 2.
			base.AddElementFieldInfo("AccountEntity", "Enabled", typeof(System.Boolean), false, false, false, false, (int)AccountFieldIndex.Enabled, 2, 0, 0);
			// Id has the flags true, false, true, false: it is the primary key, marked read-only,
			// and not nullable. Like every Int32 field here it uses length 0 and precision 10, so
			// its size is carried by precision rather than by length.
			base.AddElementFieldInfo("AccountEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AccountFieldIndex.Id, 0, 0, 10);
			// A Nullable<Double> field always pairs with a nullable flag of true in this class,
			// and doubles use precision 15. The calls are listed alphabetically by field name, but
			// each field's slot comes from the enum cast, not from its position in the list.
			base.AddElementFieldInfo("AccountEntity", "InitialAmount", typeof(Nullable<System.Double>), false, false, false, true,  (int)AccountFieldIndex.InitialAmount, 0, 0, 15);
			// Dates are registered as nullable strings with max length 10, not as a date type, so
			// any value written to this field is limited to 10 characters. The same shape is
			// repeated for every InsertDate and UpdateDate field.
			base.AddElementFieldInfo("AccountEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AccountFieldIndex.InsertDate, 10, 0, 0);
			// InsertPersonId and UpdatePersonId are nullable Int32 values with precision 10.
			// Together with the two date fields they form the audit group that most entities in
			// this class repeat.
			base.AddElementFieldInfo("AccountEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AccountFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AccountEntity", "Name", typeof(System.String), false, false, false, true,  (int)AccountFieldIndex.Name, 255, 0, 0);
			base.AddElementFieldInfo("AccountEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AccountFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AccountFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits AccountTransferEntity's FieldInfo objects</summary>
		private void InitAccountTransferEntityInfos()
		{
			// This ties AccountTransferFieldIndex to "AccountTransferEntity". Like every entity
			// here it is registered before its field infos, under the same element name.
			base.AddFieldIndexEnumForElementName(typeof(AccountTransferFieldIndex), "AccountTransferEntity");
			base.AddElementFieldInfo("AccountTransferEntity", "Amount", typeof(Nullable<System.Double>), false, false, false, true, (int)AccountTransferFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("AccountTransferEntity", "CostId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AccountTransferFieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransferEntity", "DuesId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AccountTransferFieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransferEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AccountTransferFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransferEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AccountTransferFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountTransferEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AccountTransferFieldIndex.InsertPersonId, 0, 0, 10);
			// SourceAccountId and TargetAccountId are both nullable Int32 values, so a transfer
			// row may carry either account id empty. Their foreign-key flag is false, as it is for
			// every id field registered in this class.
			base.AddElementFieldInfo("AccountTransferEntity", "SourceAccountId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AccountTransferFieldIndex.SourceAccountId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransferEntity", "TargetAccountId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AccountTransferFieldIndex.TargetAccountId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransferEntity", "TransferDate", typeof(System.String), false, false, false, true,  (int)AccountTransferFieldIndex.TransferDate, 10, 0, 0);
			// TransferTime is a string with max length 8, separate from the 10-character
			// TransferDate, so a date and a time are stored as two fields rather than as one
			// value.
			base.AddElementFieldInfo("AccountTransferEntity", "TransferTime", typeof(System.String), false, false, false, true,  (int)AccountTransferFieldIndex.TransferTime, 8, 0, 0);
			base.AddElementFieldInfo("AccountTransferEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AccountTransferFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountTransferEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AccountTransferFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits AsnadEntity's FieldInfo objects</summary>
		private void InitAsnadEntityInfos()
		{
			// This ties AsnadFieldIndex to "AsnadEntity", using the entity name exactly as it
			// stands.
			base.AddFieldIndexEnumForElementName(typeof(AsnadFieldIndex), "AsnadEntity");
			base.AddElementFieldInfo("AsnadEntity", "Comment", typeof(System.String), false, false, false, true,  (int)AsnadFieldIndex.Comment, 255, 0, 0);
			base.AddElementFieldInfo("AsnadEntity", "ContractId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "ContractPeriodicServiceId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.ContractPeriodicServiceId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "ContractTypeId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.ContractTypeId, 0, 0, 10);
			// CostId is the only id reference in this entity registered as a plain Int32 with the
			// nullable flag false. Every other reference id here is a Nullable<Int32>, so a value
			// for CostId is required where the rest may be empty.
			base.AddElementFieldInfo("AsnadEntity", "CostId", typeof(System.Int32), false, false, false, false,  (int)AsnadFieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "DuesId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.DuesId, 0, 0, 10);
			// The Asnad primary key follows the same pattern as the other entities: an Int32
			// flagged as primary key and read-only, with precision 10.
			base.AddElementFieldInfo("AsnadEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AsnadFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AsnadFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AsnadEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "IssuedChequeId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.IssuedChequeId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "NoteId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.NoteId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "PersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "PersonUnitId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.PersonUnitId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "ProjectId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.ProjectId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "RecMoneyId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AsnadFieldIndex.RecMoneyId, 0, 0, 10);
			base.AddElementFieldInfo("AsnadEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AsnadFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AsnadEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AsnadFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits AssetEntity's FieldInfo objects</summary>
		private void InitAssetEntityInfos()
		{
			// This ties AssetFieldIndex to "AssetEntity".
			base.AddFieldIndexEnumForElementName(typeof(AssetFieldIndex), "AssetEntity");
			base.AddElementFieldInfo("AssetEntity", "AssetTypeId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetFieldIndex.AssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("AssetEntity", "CountAmount", typeof(Nullable<System.Double>), false, false, false, true, (int)AssetFieldIndex.CountAmount, 0, 0, 15);
			// Description has max length 536870911, the largest length registered in this class.
			// The same length is used for the other Description fields and for the Call Note
			// field.
			base.AddElementFieldInfo("AssetEntity", "Description", typeof(System.String), false, false, false, true,  (int)AssetFieldIndex.Description, 536870911, 0, 0);
			base.AddElementFieldInfo("AssetEntity", "GroupId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AssetFieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("AssetEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AssetFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AssetFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AssetFieldIndex.InsertPersonId, 0, 0, 10);
			// IsFund is a non-nullable Boolean with length 2, so, like Enabled and Answered, it
			// must always hold a value.
			base.AddElementFieldInfo("AssetEntity", "IsFund", typeof(System.Boolean), false, false, false, false,  (int)AssetFieldIndex.IsFund, 2, 0, 0);
			// StockThresholdAlarm and CountAmount are nullable doubles with precision 15, so
			// either may be absent on an asset.
			base.AddElementFieldInfo("AssetEntity", "StockThresholdAlarm", typeof(Nullable<System.Double>), false, false, false, true, (int)AssetFieldIndex.StockThresholdAlarm, 0, 0, 15);
			base.AddElementFieldInfo("AssetEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AssetFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)AssetFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits AssetHistoryEntity's FieldInfo objects</summary>
		private void InitAssetHistoryEntityInfos()
		{
			// This ties AssetHistoryFieldIndex to "AssetHistoryEntity".
			base.AddFieldIndexEnumForElementName(typeof(AssetHistoryFieldIndex), "AssetHistoryEntity");
			// Action is a nullable string with max length 30. ActionDate uses the same
			// 10-character date-string shape as the audit dates.
			base.AddElementFieldInfo("AssetHistoryEntity", "Action", typeof(System.String), false, false, false, true,  (int)AssetHistoryFieldIndex.Action, 30, 0, 0);
			base.AddElementFieldInfo("AssetHistoryEntity", "ActionDate", typeof(System.String), false, false, false, true,  (int)AssetHistoryFieldIndex.ActionDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetHistoryEntity", "AssetId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.AssetId, 0, 0, 10);
			// AssetserialId is spelled with a lowercase s. The field name string must match the
			// enum member spelling exactly, so both have to change together.
			base.AddElementFieldInfo("AssetHistoryEntity", "AssetserialId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.AssetserialId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistoryEntity", "CostId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistoryEntity", "CountAmount", typeof(Nullable<System.Double>), false, false, false, true, (int)AssetHistoryFieldIndex.CountAmount, 0, 0, 15);
			base.AddElementFieldInfo("AssetHistoryEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AssetHistoryFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistoryEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AssetHistoryFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetHistoryEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistoryEntity", "PersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistoryEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AssetHistoryFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetHistoryEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetHistoryFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits AssetSerialEntity's FieldInfo objects</summary>
		private void InitAssetSerialEntityInfos()
		{
			// This ties AssetSerialFieldIndex to "AssetSerialEntity". This entity registers the
			// most fields of any in this class, sixteen in all.
			base.AddFieldIndexEnumForElementName(typeof(AssetSerialFieldIndex), "AssetSerialEntity");
			base.AddElementFieldInfo("AssetSerialEntity", "AssetId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetSerialFieldIndex.AssetId, 0, 0, 10);
			// AssetNumber and SerialNumber are both nullable strings with max length 100.
			base.AddElementFieldInfo("AssetSerialEntity", "AssetNumber", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.AssetNumber, 100, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "CurrentValue", typeof(Nullable<System.Double>), false, false, false, true, (int)AssetSerialFieldIndex.CurrentValue, 0, 0, 15);
			base.AddElementFieldInfo("AssetSerialEntity", "Description", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.Description, 536870911, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AssetSerialFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetSerialEntity", "InitialValue", typeof(Nullable<System.Double>), false, false, false, true, (int)AssetSerialFieldIndex.InitialValue, 0, 0, 15);
			base.AddElementFieldInfo("AssetSerialEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetSerialFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetSerialEntity", "InstallDate", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.InstallDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "InstallPlace", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.InstallPlace, 255, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "SerialNumber", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.SerialNumber, 100, 0, 0);
			// ServiceAlarmDays is a nullable Int16 with precision 5, the digit count used for
			// every Int16 field in this class.
			base.AddElementFieldInfo("AssetSerialEntity", "ServiceAlarmDays", typeof(Nullable<System.Int16>), false, false, false, true, (int)AssetSerialFieldIndex.ServiceAlarmDays, 0, 0, 5);
			// Status is a nullable string with max length 20. Any value longer than that exceeds
			// the registered length.
			base.AddElementFieldInfo("AssetSerialEntity", "Status", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.Status, 20, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerialEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetSerialFieldIndex.UpdatePersonId, 0, 0, 10);
			// WarrantyDate, InstallDate and the audit dates are all 10-character strings.
			base.AddElementFieldInfo("AssetSerialEntity", "WarrantyDate", typeof(System.String), false, false, false, true,  (int)AssetSerialFieldIndex.WarrantyDate, 10, 0, 0);
		}
		/// <summary>Inits AssetTypeEntity's FieldInfo objects</summary>
		private void InitAssetTypeEntityInfos()
		{
			// This ties AssetTypeFieldIndex to "AssetTypeEntity". Its Group, Title and TopGroup
			// fields are each nullable strings with max length 255.
			base.AddFieldIndexEnumForElementName(typeof(AssetTypeFieldIndex), "AssetTypeEntity");
			base.AddElementFieldInfo("AssetTypeEntity", "Group", typeof(System.String), false, false, false, true,  (int)AssetTypeFieldIndex.Group, 255, 0, 0);
			base.AddElementFieldInfo("AssetTypeEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)AssetTypeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetTypeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)AssetTypeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetTypeEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetTypeFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetTypeEntity", "Title", typeof(System.String), false, false, false, true,  (int)AssetTypeFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("AssetTypeEntity", "TopGroup", typeof(System.String), false, false, false, true,  (int)AssetTypeFieldIndex.TopGroup, 255, 0, 0);
			base.AddElementFieldInfo("AssetTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)AssetTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetTypeEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)AssetTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits CallEntity's FieldInfo objects</summary>
		private void InitCallEntityInfos()
		{
			// This ties CallFieldIndex to "CallEntity". Unlike most entities here, it registers no
			// InsertDate, UpdateDate or person-audit fields.
			base.AddFieldIndexEnumForElementName(typeof(CallFieldIndex), "CallEntity");
			// Answered is a required Boolean with length 2, so every call row carries an answered
			// state.
			base.AddElementFieldInfo("CallEntity", "Answered", typeof(System.Boolean), false, false, false, false,  (int)CallFieldIndex.Answered, 2, 0, 0);
			// CallDateTime keeps date and time in one nullable string with max length 20, unlike
			// the separate date and time fields of AccountTransfer.
			base.AddElementFieldInfo("CallEntity", "CallDateTime", typeof(System.String), false, false, false, true,  (int)CallFieldIndex.CallDateTime, 20, 0, 0);
			base.AddElementFieldInfo("CallEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CallFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CallEntity", "Note", typeof(System.String), false, false, false, true,  (int)CallFieldIndex.Note, 536870911, 0, 0);
			// Number is a nullable string with max length 20.
			base.AddElementFieldInfo("CallEntity", "Number", typeof(System.String), false, false, false, true,  (int)CallFieldIndex.Number, 20, 0, 0);
			base.AddElementFieldInfo("CallEntity", "PersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CallFieldIndex.PersonId, 0, 0, 10);
		}
		/// <summary>Inits CheckBookEntity's FieldInfo objects</summary>
		private void InitCheckBookEntityInfos()
		{
			// This ties CheckBookFieldIndex to "CheckBookEntity".
			base.AddFieldIndexEnumForElementName(typeof(CheckBookFieldIndex), "CheckBookEntity");
			base.AddElementFieldInfo("CheckBookEntity", "AccountId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CheckBookFieldIndex.AccountId, 0, 0, 10);
			// EndNumber and StartNumber are nullable Int32 values. Nothing registered here relates
			// the two to each other.
			base.AddElementFieldInfo("CheckBookEntity", "EndNumber", typeof(Nullable<System.Int32>), false, false, false, true, (int)CheckBookFieldIndex.EndNumber, 0, 0, 10);
			base.AddElementFieldInfo("CheckBookEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CheckBookFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CheckBookEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CheckBookFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CheckBookEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CheckBookFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CheckBookEntity", "IssueDate", typeof(System.String), false, false, false, true,  (int)CheckBookFieldIndex.IssueDate, 10, 0, 0);
			base.AddElementFieldInfo("CheckBookEntity", "StartNumber", typeof(Nullable<System.Int32>), false, false, false, true, (int)CheckBookFieldIndex.StartNumber, 0, 0, 10);
			// Title has max length 150 here, while most titles in this class use 255.
			base.AddElementFieldInfo("CheckBookEntity", "Title", typeof(System.String), false, false, false, true,  (int)CheckBookFieldIndex.Title, 150, 0, 0);
			base.AddElementFieldInfo("CheckBookEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CheckBookFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CheckBookEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CheckBookFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits CoefficientStageEntity's FieldInfo objects</summary>
		private void InitCoefficientStageEntityInfos()
		{
			// This ties CoefficientStageFieldIndex to "CoefficientStageEntity". It is the only
			// entity in this class with no Id field.
			base.AddFieldIndexEnumForElementName(typeof(CoefficientStageFieldIndex), "CoefficientStageEntity");
			// GroupId is flagged as primary key but not read-only. Together with StageNo it forms
			// a two-field key, so both values are supplied rather than generated. For example,
			// GroupId 3 with StageNo 1 and GroupId 3 with StageNo 2 identify two different rows.
			base.AddElementFieldInfo("CoefficientStageEntity", "GroupId", typeof(System.Int32), true, false, false, false,  (int)CoefficientStageFieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("CoefficientStageEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CoefficientStageFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CoefficientStageEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CoefficientStageFieldIndex.InsertPersonId, 0, 0, 10);
			// StageNo is the second part of the key: a non-nullable Int16 with precision 5.
			base.AddElementFieldInfo("CoefficientStageEntity", "StageNo", typeof(System.Int16), true, false, false, false,  (int)CoefficientStageFieldIndex.StageNo, 0, 0, 5);
			// StageValue is a required Double with precision 15. It is one of the few non-nullable
			// doubles in this class.
			base.AddElementFieldInfo("CoefficientStageEntity", "StageValue", typeof(System.Double), false, false, false, false,  (int)CoefficientStageFieldIndex.StageValue, 0, 0, 15);
			base.AddElementFieldInfo("CoefficientStageEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CoefficientStageFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CoefficientStageEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)CoefficientStageFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits ContractEntity's FieldInfo objects</summary>
		private void InitContractEntityInfos()
		{
			// This ties ContractFieldIndex to "ContractEntity", which registers sixteen fields.
			base.AddFieldIndexEnumForElementName(typeof(ContractFieldIndex), "ContractEntity");
			base.AddElementFieldInfo("ContractEntity", "Amount", typeof(Nullable<System.Double>), false, false, false, true, (int)ContractFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("ContractEntity", "ContractorId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractFieldIndex.ContractorId, 0, 0, 10);
			base.AddElementFieldInfo("ContractEntity", "ContractTypeId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractFieldIndex.ContractTypeId, 0, 0, 10);
			base.AddElementFieldInfo("ContractEntity", "EndDate", typeof(System.String), false, false, false, true,  (int)ContractFieldIndex.EndDate, 10, 0, 0);
			// HaveReminder is a required Boolean with length 2. The other contract fields, apart
			// from Id, are nullable.
			base.AddElementFieldInfo("ContractEntity", "HaveReminder", typeof(System.Boolean), false, false, false, false,  (int)ContractFieldIndex.HaveReminder, 2, 0, 0);
			base.AddElementFieldInfo("ContractEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)ContractFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("ContractEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)ContractFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractFieldIndex.InsertPersonId, 0, 0, 10);
			// PaymentsAmount is a nullable Double. PaymentsNumber and PeriodicServicesDays are
			// nullable Int16 values with precision 5.
			base.AddElementFieldInfo("ContractEntity", "PaymentsAmount", typeof(Nullable<System.Double>), false, false, false, true, (int)ContractFieldIndex.PaymentsAmount, 0, 0, 15);
			base.AddElementFieldInfo("ContractEntity", "PaymentsNumber", typeof(Nullable<System.Int16>), false, false, false, true, (int)ContractFieldIndex.PaymentsNumber, 0, 0, 5);
			base.AddElementFieldInfo("ContractEntity", "PeriodicServicesDays", typeof(Nullable<System.Int16>), false, false, false, true, (int)ContractFieldIndex.PeriodicServicesDays, 0, 0, 5);
			base.AddElementFieldInfo("ContractEntity", "ProjectId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractFieldIndex.ProjectId, 0, 0, 10);
			// StartDate and EndDate are 10-character date strings. Nothing registered here orders
			// one against the other.
			base.AddElementFieldInfo("ContractEntity", "StartDate", typeof(System.String), false, false, false, true,  (int)ContractFieldIndex.StartDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractEntity", "Title", typeof(System.String), false, false, false, true,  (int)ContractFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("ContractEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)ContractFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Inits ContractPeriodicServiceEntity's FieldInfo objects</summary>
		private void InitContractPeriodicServiceEntityInfos()
		{
			// This ties ContractPeriodicServiceFieldIndex to "ContractPeriodicServiceEntity". It
			// is the last entity method in this class, though Init goes on to call others.
			base.AddFieldIndexEnumForElementName(typeof(ContractPeriodicServiceFieldIndex), "ContractPeriodicServiceEntity");
			// ContractId is a nullable Int32 with the foreign-key flag false, the same way every
			// reference id in this class is registered.
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "ContractId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractPeriodicServiceFieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "Description", typeof(System.String), false, false, false, true,  (int)ContractPeriodicServiceFieldIndex.Description, 536870911, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)ContractPeriodicServiceFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)ContractPeriodicServiceFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractPeriodicServiceFieldIndex.InsertPersonId, 0, 0, 10);
			// ServiceDate uses the same 10-character nullable string shape as the other dates.
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "ServiceDate", typeof(System.String), false, false, false, true,  (int)ContractPeriodicServiceFieldIndex.ServiceDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)ContractPeriodicServiceFieldIndex.UpdateDate, 10, 0, 0);
			// UpdatePersonId closes the audit group here, as it does for the other entities that
			// register one.
			base.AddElementFieldInfo("ContractPeriodicServiceEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true, (int)ContractPeriodicServiceFieldIndex.UpdatePersonId, 0, 0, 10);
		}
	}
}
