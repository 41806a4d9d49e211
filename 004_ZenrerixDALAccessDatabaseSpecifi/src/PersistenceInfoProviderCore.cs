/*
 * Builds, once per instance, the table of names, column types and field positions that the LLBLGen
 * Pro runtime base class uses to map entity fields and typed views to database columns. The
 * constructor calls Init, which sizes the base storage and then calls one method per element. Each
 * method registers one table with AddElementMapping, then one AddElementFieldMapping call per
 * column. The element name string is the key that ties a field call to its table. All the data is
 * fixed literals, so the instance holds no changing state after construction.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>Implementation of the PersistenceInfoProvider. This class handles the knowledge about persistence elements, e.g. it provides
	/// the PersistenceInfo instances for Entity and TypedView instances, from mapping information compiled into this class.</summary>
	internal partial class PersistenceInfoProviderCore : SD.LLBLGen.Pro.ORMSupportClasses.PersistenceInfoProviderBase
	{
		#region Class Constructor

		/// <summary>Creates a new PersistenceInfoProviderCore object and initializes it with DatabaseSpecific own-designer mapping information in raw structures.</summary>
		/// <remarks>The raw structures are compiled directly into this class.</remarks>
		internal PersistenceInfoProviderCore()
		{
			// All mappings are registered while the object is being built, so a caller never sees
			// a partly filled instance. A second instance repeats the same registration on its own
			// base storage.
			Init();
		}

		#endregion


		/// <summary> Method which initializes all the raw persistence info. </summary>
		private void Init() 
		{
			// The base is initialized with the element count before any mapping is added. 146 is
			// 73 entity calls plus 73 typed view calls below. Adding or removing an Init call
			// without changing this number makes the count and the calls disagree.
			base.InitClass(146);


			// Elements
			InitAccountEntityMappings();
			// Entity calls run in alphabetical order of entity name. Each shown method passes only
			// its own element name to the base, so one entity's registration does not read
			// another's.
			InitAccountTransferEntityMappings();
			InitAsnadEntityMappings();
			InitAssetEntityMappings();
			InitAssetHistoryEntityMappings();
			InitAssetSerialEntityMappings();
			InitAssetTypeEntityMappings();
			InitCallEntityMappings();
			InitCheckBookEntityMappings();
			InitCoefficientStageEntityMappings();
			InitContractEntityMappings();
			InitContractPeriodicServiceEntityMappings();
			InitContractTypeEntityMappings();
			InitCostEntityMappings();
			InitCostKindEntityMappings();
			InitCostPriceRangeEntityMappings();
			InitCostTypeEntityMappings();
			InitCreditLockEntityMappings();
			InitDiscountEntityMappings();
			InitDueEntityMappings();
			InitDuesKindEntityMappings();
			InitDuesPenaltyProfileStatuEntityMappings();
			InitDuesTypeEntityMappings();
			InitEncouragementProfileEntityMappings();
			InitEncouragementProfileForDuesTypeAndKindInGroupEntityMappings();
			InitExpensePaymentHistoryEntityMappings();
			InitExpenseTypeDivisionMethodEntityMappings();
			InitExpenseTypeUnitEntityMappings();
			InitExpenseUnitPortionBasedOnParameterEntityMappings();
			InitExpenseUnitUsageHistoryEntityMappings();
			InitExtraTransactionEntityMappings();
			InitGrantedLoanEntityMappings();
			InitGroupEntityMappings();
			InitGuaranteeChequeEntityMappings();
			InitIncomeTypeEntityMappings();
			InitIssuedChequeEntityMappings();
			InitLogEntityMappings();
			InitMessageTemplateEntityMappings();
			InitMessageTypeEntityMappings();
			InitMonthlyChargeFormulaEntityMappings();
			InitMonthlyChargeFormulaUnitAssetEntityMappings();
			InitNoteEntityMappings();
			InitPenaltyDueEntityMappings();
			InitPenaltyProfileEntityMappings();
			InitPenaltyProfileForDuesTypeAndKindInGroupEntityMappings();
			InitPenaltyRecordingTimeTypeEntityMappings();
			InitPersonEntityMappings();
			InitPersonAssetEntityMappings();
			InitPersonAssetTypeEntityMappings();
			InitPersonRoleEntityMappings();
			InitPersonUnitEntityMappings();
			InitPrePaymentEntityMappings();
			InitProjectEntityMappings();
			InitReceivedChequeEntityMappings();
			InitReceivedLoanEntityMappings();
			InitRecMoneyEntityMappings();
			InitRecMoneyDetailEntityMappings();
			InitRecurringCostEntityMappings();
			InitRecurringDueEntityMappings();
			InitResidenceRecordEntityMappings();
			InitResidenceStatuEntityMappings();
			InitRoleEntityMappings();
			InitRoleSectionAccessEntityMappings();
			InitSectionEntityMappings();
			InitSettingEntityMappings();
			InitSmslogEntityMappings();
			InitUnitEntityMappings();
			InitUnitAssetEntityMappings();
			InitUnitAssetChargeDetailEntityMappings();
			InitUnitAssetTypeEntityMappings();
			InitVirtualAccountEntityMappings();
			InitVirtualAccountForCostTypeAndKindEntityMappings();
			InitVirtualAccountForDuesTypeAndKindEntityMappings();

			// TypedViews
			InitAccount1TypedViewMappings();
			// Typed view calls mirror the entity list one for one: the same names with a "1"
			// suffix, 73 in all, which makes up the second half of the 146 passed to InitClass.
			InitAccountTransfer1TypedViewMappings();
			InitAsnad1TypedViewMappings();
			InitAsset1TypedViewMappings();
			InitAssetHistory1TypedViewMappings();
			InitAssetSerial1TypedViewMappings();
			InitAssetType1TypedViewMappings();
			InitCall1TypedViewMappings();
			InitCheckBook1TypedViewMappings();
			InitCoefficientStage1TypedViewMappings();
			InitContract1TypedViewMappings();
			InitContractPeriodicService1TypedViewMappings();
			InitContractType1TypedViewMappings();
			InitCost1TypedViewMappings();
			InitCostKind1TypedViewMappings();
			InitCostPriceRange1TypedViewMappings();
			InitCostType1TypedViewMappings();
			InitCreditLock1TypedViewMappings();
			InitDiscount1TypedViewMappings();
			InitDue1TypedViewMappings();
			InitDuesKind1TypedViewMappings();
			InitDuesPenaltyProfileStatu1TypedViewMappings();
			InitDuesType1TypedViewMappings();
			InitEncouragementProfile1TypedViewMappings();
			InitEncouragementProfileForDuesTypeAndKindInGroup1TypedViewMappings();
			InitExpensePaymentHistory1TypedViewMappings();
			InitExpenseTypeDivisionMethod1TypedViewMappings();
			InitExpenseTypeUnit1TypedViewMappings();
			InitExpenseUnitPortionBasedOnParameter1TypedViewMappings();
			InitExpenseUnitUsageHistory1TypedViewMappings();
			InitExtraTransaction1TypedViewMappings();
			InitGrantedLoan1TypedViewMappings();
			InitGroup1TypedViewMappings();
			InitGuaranteeCheque1TypedViewMappings();
			InitIncomeType1TypedViewMappings();
			InitIssuedCheque1TypedViewMappings();
			InitLog1TypedViewMappings();
			InitMessageTemplate1TypedViewMappings();
			InitMessageType1TypedViewMappings();
			InitMonthlyChargeFormula1TypedViewMappings();
			InitMonthlyChargeFormulaUnitAsset1TypedViewMappings();
			InitNote1TypedViewMappings();
			InitPenaltyDue1TypedViewMappings();
			InitPenaltyProfile1TypedViewMappings();
			InitPenaltyProfileForDuesTypeAndKindInGroup1TypedViewMappings();
			InitPenaltyRecordingTimeType1TypedViewMappings();
			InitPerson1TypedViewMappings();
			InitPersonAsset1TypedViewMappings();
			InitPersonAssetType1TypedViewMappings();
			InitPersonRole1TypedViewMappings();
			InitPersonUnit1TypedViewMappings();
			InitPrePayment1TypedViewMappings();
			InitProject1TypedViewMappings();
			InitReceivedCheque1TypedViewMappings();
			InitReceivedLoan1TypedViewMappings();
			InitRecMoney1TypedViewMappings();
			InitRecMoneyDetail1TypedViewMappings();
			InitRecurringCost1TypedViewMappings();
			InitRecurringDue1TypedViewMappings();
			InitResidenceRecord1TypedViewMappings();
			InitResidenceStatu1TypedViewMappings();
			InitRole1TypedViewMappings();
			InitRoleSectionAccess1TypedViewMappings();
			InitSection1TypedViewMappings();
			InitSetting1TypedViewMappings();
			InitSmslog1TypedViewMappings();
			InitUnit1TypedViewMappings();
			InitUnitAsset1TypedViewMappings();
			InitUnitAssetChargeDetail1TypedViewMappings();
			InitUnitAssetType1TypedViewMappings();
			InitVirtualAccount1TypedViewMappings();
			InitVirtualAccountForCostTypeAndKind1TypedViewMappings();
			InitVirtualAccountForDuesTypeAndKind1TypedViewMappings();
		}


		/// <summary> Inits AccountEntity's mappings</summary>
		private void InitAccountEntityMappings()
		{
			// The arguments are the element name, catalog "Zenrerix", schema "Default", table name
			// "Accounts", the number of field mappings that follow, and a final 0. The table name
			// is plural here and singular elsewhere, such as "AssetType", so table names cannot be
			// derived from entity names. Eight fields follow, with indexes 0 through 7.
			base.AddElementMapping("AccountEntity",@"Zenrerix", @"Default", "Accounts", 8, 0);
			// In order, the arguments are element name, field name, column name, nullable flag,
			// database type name (matching OleDbType member names), length, precision, scale,
			// identity flag, identity retrieval text, type converter (null everywhere here), .NET
			// type, and field index. Enabled is not nullable, like every Boolean field in this
			// class.
			base.AddElementFieldMapping("AccountEntity", "Enabled", "Enabled", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			// Id is the only field here whose identity flag is true. "@@IDENTITY" is the statement
			// text used to read back the key generated on insert. The key is not nullable and uses
			// precision 10 with no length, as every Integer column here does.
			base.AddElementFieldMapping("AccountEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			// Double columns carry precision 15 and no length. The nullable flag is true, so the
			// field can hold no value.
			base.AddElementFieldMapping("AccountEntity", "InitialAmount", "InitialAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			// Dates are stored as text with a 10-character length, and the .NET type is String
			// with no converter. An entity therefore holds these values as plain strings rather
			// than DateTime, and ordering on them compares text.
			base.AddElementFieldMapping("AccountEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("AccountEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// Text columns give their maximum length in the length slot and leave precision at 0.
			// Name allows 255 characters.
			base.AddElementFieldMapping("AccountEntity", "Name", "Name", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 5);
			base.AddElementFieldMapping("AccountEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("AccountEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
		}


		/// <summary> Inits AccountTransferEntity's mappings</summary>
		private void InitAccountTransferEntityMappings()
		{
			// AccountTransfer has 12 fields, indexes 0 through 11. The count passed here must
			// equal the number of field calls for this element.
			base.AddElementMapping("AccountTransferEntity",@"Zenrerix", @"Default", "AccountTransfer", 12, 0);
			base.AddElementFieldMapping("AccountTransferEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			base.AddElementFieldMapping("AccountTransferEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			base.AddElementFieldMapping("AccountTransferEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// Field indexes follow alphabetical field names, not column importance. Amount is 0,
			// CostId 1 and DuesId 2, so Id lands at 3 here but at 1 for Account.
			base.AddElementFieldMapping("AccountTransferEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("AccountTransferEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("AccountTransferEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("AccountTransferEntity", "SourceAccountId", "SourceAccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("AccountTransferEntity", "TargetAccountId", "TargetAccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// TransferDate uses the same 10-character text form as the insert and update dates.
			base.AddElementFieldMapping("AccountTransferEntity", "TransferDate", "TransferDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			// Time is kept in its own 8-character text column, separate from the date.
			base.AddElementFieldMapping("AccountTransferEntity", "TransferTime", "TransferTime", true, "VarWChar", 8, 0, 0, false, "", null, typeof(System.String), 9);
			base.AddElementFieldMapping("AccountTransferEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("AccountTransferEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}


		/// <summary> Inits AsnadEntity's mappings</summary>
		private void InitAsnadEntityMappings()
		{
			// Asnad has 17 fields, indexes 0 through 16.
			base.AddElementMapping("AsnadEntity",@"Zenrerix", @"Default", "Asnad", 17, 0);
			base.AddElementFieldMapping("AsnadEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			base.AddElementFieldMapping("AsnadEntity", "ContractId", "ContractID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			base.AddElementFieldMapping("AsnadEntity", "ContractPeriodicServiceId", "ContractPeriodicServiceID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			base.AddElementFieldMapping("AsnadEntity", "ContractTypeId", "ContractTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// CostId is the one Id-suffixed reference column of Asnad marked not nullable. Every
			// other one, such as ContractId or DuesId, allows no value.
			base.AddElementFieldMapping("AsnadEntity", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("AsnadEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("AsnadEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("AsnadEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("AsnadEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			base.AddElementFieldMapping("AsnadEntity", "IssuedChequeId", "IssuedChequeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("AsnadEntity", "NoteId", "NoteID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			base.AddElementFieldMapping("AsnadEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			base.AddElementFieldMapping("AsnadEntity", "PersonUnitId", "PersonUnitID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			base.AddElementFieldMapping("AsnadEntity", "ProjectId", "ProjectID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
			base.AddElementFieldMapping("AsnadEntity", "RecMoneyId", "RecMoneyID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			base.AddElementFieldMapping("AsnadEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
			base.AddElementFieldMapping("AsnadEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
		}


		/// <summary> Inits AssetEntity's mappings</summary>
		private void InitAssetEntityMappings()
		{
			// The table name "Assets" is plural. Eleven fields follow, indexes 0 through 10.
			base.AddElementMapping("AssetEntity",@"Zenrerix", @"Default", "Assets", 11, 0);
			base.AddElementFieldMapping("AssetEntity", "AssetTypeId", "AssetTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("AssetEntity", "CountAmount", "CountAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			// The long text type takes the large length 536870911 in place of a small bound such
			// as 255, and still maps to String.
			base.AddElementFieldMapping("AssetEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("AssetEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("AssetEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("AssetEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			base.AddElementFieldMapping("AssetEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// IsFund is a non-nullable Boolean with length 2, the same form as Enabled and
			// Answered.
			base.AddElementFieldMapping("AssetEntity", "IsFund", "IsFund", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7);
			base.AddElementFieldMapping("AssetEntity", "StockThresholdAlarm", "StockThresholdAlarm", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 8);
			base.AddElementFieldMapping("AssetEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			base.AddElementFieldMapping("AssetEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}


		/// <summary> Inits AssetHistoryEntity's mappings</summary>
		private void InitAssetHistoryEntityMappings()
		{
			// AssetHistory has 12 fields, indexes 0 through 11.
			base.AddElementMapping("AssetHistoryEntity",@"Zenrerix", @"Default", "AssetHistory", 12, 0);
			base.AddElementFieldMapping("AssetHistoryEntity", "Action", "Action", true, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 0);
			base.AddElementFieldMapping("AssetHistoryEntity", "ActionDate", "ActionDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			base.AddElementFieldMapping("AssetHistoryEntity", "AssetId", "AssetID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// The field and column names spell "Assetserial" with a lowercase s. These strings are
			// matched as given, so they must stay spelled exactly this way.
			base.AddElementFieldMapping("AssetHistoryEntity", "AssetserialId", "AssetserialID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("AssetHistoryEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("AssetHistoryEntity", "CountAmount", "CountAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			base.AddElementFieldMapping("AssetHistoryEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("AssetHistoryEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("AssetHistoryEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			base.AddElementFieldMapping("AssetHistoryEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("AssetHistoryEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("AssetHistoryEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}


		/// <summary> Inits AssetSerialEntity's mappings</summary>
		private void InitAssetSerialEntityMappings()
		{
			// AssetSerial has 16 fields, the most of any element shown, with indexes 0 through 15.
			base.AddElementMapping("AssetSerialEntity",@"Zenrerix", @"Default", "AssetSerial", 16, 0);
			base.AddElementFieldMapping("AssetSerialEntity", "AssetId", "AssetID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("AssetSerialEntity", "AssetNumber", "AssetNumber", true, "VarWChar", 100, 0, 0, false, "", null, typeof(System.String), 1);
			base.AddElementFieldMapping("AssetSerialEntity", "CurrentValue", "CurrentValue", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			base.AddElementFieldMapping("AssetSerialEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("AssetSerialEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("AssetSerialEntity", "InitialValue", "InitialValue", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			base.AddElementFieldMapping("AssetSerialEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("AssetSerialEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("AssetSerialEntity", "InstallDate", "InstallDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("AssetSerialEntity", "InstallPlace", "InstallPlace", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9);
			base.AddElementFieldMapping("AssetSerialEntity", "SerialNumber", "SerialNumber", true, "VarWChar", 100, 0, 0, false, "", null, typeof(System.String), 10);
			// The SmallInt column uses precision 5 and maps to Int16, the only 16-bit field in
			// this class.
			base.AddElementFieldMapping("AssetSerialEntity", "ServiceAlarmDays", "ServiceAlarmDays", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 11);
			base.AddElementFieldMapping("AssetSerialEntity", "Status", "Status", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 12);
			base.AddElementFieldMapping("AssetSerialEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			base.AddElementFieldMapping("AssetSerialEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			base.AddElementFieldMapping("AssetSerialEntity", "WarrantyDate", "WarrantyDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
		}


		/// <summary> Inits AssetTypeEntity's mappings</summary>
		private void InitAssetTypeEntityMappings()
		{
			// AssetType has 8 fields, indexes 0 through 7.
			base.AddElementMapping("AssetTypeEntity",@"Zenrerix", @"Default", "AssetType", 8, 0);
			// The field and column are both literally named "Group".
			base.AddElementFieldMapping("AssetTypeEntity", "Group", "Group", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			base.AddElementFieldMapping("AssetTypeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			base.AddElementFieldMapping("AssetTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("AssetTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("AssetTypeEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("AssetTypeEntity", "TopGroup", "TopGroup", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 5);
			base.AddElementFieldMapping("AssetTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("AssetTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
		}


		/// <summary> Inits CallEntity's mappings</summary>
		private void InitCallEntityMappings()
		{
			// Calls has 6 fields and no insert or update person or date fields, unlike the other
			// elements shown.
			base.AddElementMapping("CallEntity",@"Zenrerix", @"Default", "Calls", 6, 0);
			base.AddElementFieldMapping("CallEntity", "Answered", "Answered", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			// Date and time share one 20-character text column here, unlike the separate 10- and
			// 8-character columns used for transfers.
			base.AddElementFieldMapping("CallEntity", "CallDateTime", "CallDateTime", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 1);
			base.AddElementFieldMapping("CallEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			base.AddElementFieldMapping("CallEntity", "Note", "Note", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("CallEntity", "Number", "Number", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("CallEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}


		/// <summary> Inits CheckBookEntity's mappings</summary>
		private void InitCheckBookEntityMappings()
		{
			// CheckBook has 10 fields, indexes 0 through 9.
			base.AddElementMapping("CheckBookEntity",@"Zenrerix", @"Default", "CheckBook", 10, 0);
			base.AddElementFieldMapping("CheckBookEntity", "AccountId", "AccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("CheckBookEntity", "EndNumber", "EndNumber", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// The key column is spelled "Id" here, while every other key column shown uses "ID".
			// Column names are passed exactly as written.
			base.AddElementFieldMapping("CheckBookEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			base.AddElementFieldMapping("CheckBookEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("CheckBookEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("CheckBookEntity", "IssueDate", "IssueDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			// StartNumber and EndNumber are separate nullable Integer columns. Nothing in these
			// mappings checks that the start is below the end.
			base.AddElementFieldMapping("CheckBookEntity", "StartNumber", "StartNumber", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("CheckBookEntity", "Title", "Title", true, "VarWChar", 150, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("CheckBookEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("CheckBookEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
	}
}
