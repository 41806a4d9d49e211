/*
 * Registers field metadata for twelve entity types with the LLBLGen Pro runtime through
 * FieldInfoProviderBase. The metadata covers each field's .NET type, key and read-only flags,
 * nullability, index, maximum length, scale and precision. Each Init method first ties a
 * field-index enum type to an element name string, then adds one AddElementFieldInfo call per
 * field under that same name. The methods do not call one another and share nothing beyond what
 * the base class stores, so each can be edited on its own. That holds as long as its element name,
 * enum type and index sequence stay in step. No field in any of these calls is flagged as a
 * foreign key.
 */
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{

	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{

		#region InitClass Methods

		/// <summary>Method which initializes all the FieldInfo objects for the ExpensePaymentHistoryEntity EntityType.</summary>
		private void InitExpensePaymentHistoryEntityInfos()
		{
			// The element name given here is the key every later call in this method files its
			// field under, so a misspelling in any single call would put that field under a
			// different element than the enum. After the type, the arguments are: primary key,
			// foreign key, read-only, nullable, field index, max length, scale, precision.
			AddFieldIndexEnumForElementName(typeof(ExpensePaymentHistoryFieldIndex), "ExpensePaymentHistoryEntity");
			// Field indexes here run 0 to 16, one per call with no gap, in alphabetical order of
			// field name. A new field slotted in alphabetically would therefore shift every later
			// index by one. Nullable<T> types are always paired with a true nullable flag.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "AccountId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  0, 0, 0, 10);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "AccountTransferId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  1, 0, 0, 10);
			// Double fields get precision 15 and scale 0. Across this class the last argument
			// follows the .NET type: Byte 3, Int16 5, Int32 10, Double 15. Length is 0 for every
			// non-string field.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "Amount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  2, 0, 0, 15);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "ChequeId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  3, 0, 0, 10);
			// Comment and the other free-text fields in this class share one large length cap.
			// Shorter strings carry explicit caps such as 10, 50 or 255.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "Comment", typeof(System.String),  false, false, false,  true,  4, 536870911, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "CostId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  5, 0, 0, 10);
			// Id is this entity's only primary key. It is also the only field here flagged
			// read-only, and it is non-nullable.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "Id", typeof(System.Int32),  true, false, true,  false,  6, 0, 0, 10);
			// Dates are held as strings capped at 10 characters, not as DateTime. The same cap
			// appears on every InsertDate, UpdateDate and other date-named field in this class, so
			// code reading them gets text, not parsed dates.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  7, 10, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  8, 0, 0, 10);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "PayDate", typeof(System.String),  false, false, false,  true,  9, 10, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "PayKind", typeof(System.String),  false, false, false,  true,  10, 50, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "RecMoneyId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  11, 0, 0, 10);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "ReferenceId", typeof(System.String),  false, false, false,  true,  12, 255, 0, 0);
			// ToCredit is the only Boolean here and the only field besides Id marked non-nullable.
			// Its length argument is 2, a value every Boolean in this class carries.
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "ToCredit", typeof(System.Boolean),  false, false, false,  false,  13, 2, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "TopId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  14, 0, 0, 10);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  15, 10, 0, 0);
			AddElementFieldInfo("ExpensePaymentHistoryEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  16, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the ExpenseTypeDivisionMethodEntity EntityType.</summary>
		private void InitExpenseTypeDivisionMethodEntityInfos()
		{
			// There are 29 fields here, with indexes 0 to 28. The non-nullable ones are the two
			// key fields, the three Calc flags and DivideSubscriptionSeparately; every other field
			// accepts null.
			AddFieldIndexEnumForElementName(typeof(ExpenseTypeDivisionMethodFieldIndex), "ExpenseTypeDivisionMethodEntity");
			// Fifteen nullable Byte fields form a grid of five bases (ByMetrazh, ByPerson,
			// ByPersonStage, ByStage, ByUnitCount) times three scopes (ForAllUnit,
			// ForNonemptyUnit, ForSpecifiedUnits). Alphabetical order places them together at
			// indexes 0 to 14.
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByMetrazhForAllUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  0, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByMetrazhForNonemptyUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  1, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByMetrazhForSpecifiedUnits", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  2, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonForAllUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  3, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonForNonemptyUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  4, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonForSpecifiedUnits", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  5, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonStageForAllUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  6, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonStageForNonemptyUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  7, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByPersonStageForSpecifiedUnits", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  8, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByStageForAllUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  9, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByStageForNonemptyUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  10, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByStageForSpecifiedUnits", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  11, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByUnitCountForAllUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  12, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByUnitCountForNonemptyUnit", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  13, 0, 0, 3);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "ByUnitCountForSpecifiedUnits", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  14, 0, 0, 3);
			// Each Calc flag is a non-nullable Boolean, while its companion Percent field is
			// nullable, so a row can have the flag set with no figure stored. Only the empty-unit
			// case also has a Weight field.
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnit", typeof(System.Boolean),  false, false, false,  false,  15, 2, 0, 0);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnitPercent", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  16, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnitWeight", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  17, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForNonEmptyUnit", typeof(System.Boolean),  false, false, false,  false,  18, 2, 0, 0);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForNonEmptyUnitPercent", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  19, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForSomeUnit", typeof(System.Boolean),  false, false, false,  false,  20, 2, 0, 0);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CalcForSomeUnitPercent", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  21, 0, 0, 10);
			// CostKindId and GroupId are both flagged as primary key, so together they form a
			// composite key. This entity has no Id field, and since neither key is read-only, both
			// values are set by code rather than left to the runtime.
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "CostKindId", typeof(System.Int32),  true, false, false,  false,  22, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "DivideSubscriptionSeparately", typeof(System.Boolean),  false, false, false,  false,  23, 2, 0, 0);
			// GroupId must keep the key flag alongside CostKindId. Dropping it from either call
			// would leave a single-column key that no longer matches the pair.
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "GroupId", typeof(System.Int32),  true, false, false,  false,  24, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  25, 10, 0, 0);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  26, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  27, 10, 0, 0);
			AddElementFieldInfo("ExpenseTypeDivisionMethodEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  28, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the ExpenseTypeUnitEntity EntityType.</summary>
		private void InitExpenseTypeUnitEntityInfos()
		{
			// There are five fields here, with indexes 0 to 4. Here CostKindId and GroupId are
			// plain non-nullable integers, not keys. A separate read-only Id is the primary key,
			// unlike the division-method entity above, which carries the same pair as its key.
			AddFieldIndexEnumForElementName(typeof(ExpenseTypeUnitFieldIndex), "ExpenseTypeUnitEntity");
			AddElementFieldInfo("ExpenseTypeUnitEntity", "CostKindId", typeof(System.Int32),  false, false, false,  false,  0, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeUnitEntity", "GroupId", typeof(System.Int32),  false, false, false,  false,  1, 0, 0, 10);
			AddElementFieldInfo("ExpenseTypeUnitEntity", "Id", typeof(System.Int32),  true, false, true,  false,  2, 0, 0, 10);
			// UnitId_ is capped at 255 characters and is non-nullable, unlike the same-named field
			// in the usage-history entity. UnitIdnew beside it is a nullable Int32, so each row
			// carries both a text and an integer form under these names.
			AddElementFieldInfo("ExpenseTypeUnitEntity", "UnitId_", typeof(System.String),  false, false, false,  false,  3, 255, 0, 0);
			AddElementFieldInfo("ExpenseTypeUnitEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  4, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the ExpenseUnitPortionBasedOnParameterEntity EntityType.</summary>
		private void InitExpenseUnitPortionBasedOnParameterEntityInfos()
		{
			// There are twelve fields here, with indexes 0 to 11. Amount and CostId are the only
			// non-nullable fields apart from Id, so a row cannot be stored without both.
			AddFieldIndexEnumForElementName(typeof(ExpenseUnitPortionBasedOnParameterFieldIndex), "ExpenseUnitPortionBasedOnParameterEntity");
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "Amount", typeof(System.Double),  false, false, false,  false,  0, 0, 0, 15);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "CostId", typeof(System.Int32),  false, false, false,  false,  1, 0, 0, 10);
			// DaysNumber is the only Int16 in this class, which is why its precision is 5 rather
			// than 10.
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "DaysNumber", typeof(System.Nullable<System.Int16>),  false, false, false,  true,  2, 0, 0, 5);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "DuesId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  3, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "Id", typeof(System.Int32),  true, false, true,  false,  4, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  5, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  6, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "PersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  7, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  8, 0, 0, 10);
			// UnitPersonCount is a nullable Byte, so any stored count must fit in 0 to 255.
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "UnitPersonCount", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  9, 0, 0, 3);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  10, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitPortionBasedOnParameterEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  11, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the ExpenseUnitUsageHistoryEntity EntityType.</summary>
		private void InitExpenseUnitUsageHistoryEntityInfos()
		{
			// There are twelve fields here, with indexes 0 to 11, and every one is nullable except
			// Id. GroupId_ and UnitId_ keep their trailing underscore. Ordering puts GroupId_
			// before Id and UnitId_ before UnitIdnew, because underscore sorts before lowercase
			// letters.
			AddFieldIndexEnumForElementName(typeof(ExpenseUnitUsageHistoryFieldIndex), "ExpenseUnitUsageHistoryEntity");
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "CostId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  0, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "CostKindId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  1, 0, 0, 10);
			// CounterNumber and Usage are both nullable Doubles with precision 15. Nothing here
			// links them, so code deriving one from the other has to handle null in either.
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "CounterNumber", typeof(System.Nullable<System.Double>),  false, false, false,  true,  2, 0, 0, 15);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "GroupId_", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  3, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "Id", typeof(System.Int32),  true, false, true,  false,  4, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  5, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  6, 0, 0, 10);
			// This UnitId_ is capped at 30 characters and is nullable, in contrast to the
			// 255-character non-nullable UnitId_ of the expense-type-unit entity. A value copied
			// from there can be longer than this cap allows.
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "UnitId_", typeof(System.String),  false, false, false,  true,  7, 30, 0, 0);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  8, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  9, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  10, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistoryEntity", "Usage", typeof(System.Nullable<System.Double>),  false, false, false,  true,  11, 0, 0, 15);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the ExtraTransactionEntity EntityType.</summary>
		private void InitExtraTransactionEntityInfos()
		{
			// There are twelve fields here, with indexes 0 to 11. DepositAmount and WithdrawAmount
			// are separate nullable Doubles rather than one signed amount, so a row can hold
			// either, both or neither.
			AddFieldIndexEnumForElementName(typeof(ExtraTransactionFieldIndex), "ExtraTransactionEntity");
			AddElementFieldInfo("ExtraTransactionEntity", "AccountId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  0, 0, 0, 10);
			AddElementFieldInfo("ExtraTransactionEntity", "CostId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  1, 0, 0, 10);
			AddElementFieldInfo("ExtraTransactionEntity", "DepositAmount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  2, 0, 0, 15);
			// Description shares the large text cap used by the Comment fields.
			AddElementFieldInfo("ExtraTransactionEntity", "Description", typeof(System.String),  false, false, false,  true,  3, 536870911, 0, 0);
			AddElementFieldInfo("ExtraTransactionEntity", "Id", typeof(System.Int32),  true, false, true,  false,  4, 0, 0, 10);
			AddElementFieldInfo("ExtraTransactionEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  5, 10, 0, 0);
			AddElementFieldInfo("ExtraTransactionEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  6, 0, 0, 10);
			AddElementFieldInfo("ExtraTransactionEntity", "RecMoneyId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  7, 0, 0, 10);
			// TransDate follows the same 10-character string form as the audit dates.
			AddElementFieldInfo("ExtraTransactionEntity", "TransDate", typeof(System.String),  false, false, false,  true,  8, 10, 0, 0);
			AddElementFieldInfo("ExtraTransactionEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  9, 10, 0, 0);
			AddElementFieldInfo("ExtraTransactionEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  10, 0, 0, 10);
			AddElementFieldInfo("ExtraTransactionEntity", "WithdrawAmount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  11, 0, 0, 15);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the GrantedLoanEntity EntityType.</summary>
		private void InitGrantedLoanEntityInfos()
		{
			// There are twelve fields here, with indexes 0 to 11. Amount and ReturnedAmount are
			// both nullable Doubles and nothing here ties one to the other. Code comparing them
			// must handle null in either.
			AddFieldIndexEnumForElementName(typeof(GrantedLoanFieldIndex), "GrantedLoanEntity");
			AddElementFieldInfo("GrantedLoanEntity", "Amount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  0, 0, 0, 15);
			AddElementFieldInfo("GrantedLoanEntity", "CostId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  1, 0, 0, 10);
			// This Description is capped at 255 characters, not at the large cap used by the
			// Description of the extra-transaction entity.
			AddElementFieldInfo("GrantedLoanEntity", "Description", typeof(System.String),  false, false, false,  true,  2, 255, 0, 0);
			AddElementFieldInfo("GrantedLoanEntity", "DuesId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  3, 0, 0, 10);
			AddElementFieldInfo("GrantedLoanEntity", "Id", typeof(System.Int32),  true, false, true,  false,  4, 0, 0, 10);
			AddElementFieldInfo("GrantedLoanEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  5, 10, 0, 0);
			AddElementFieldInfo("GrantedLoanEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  6, 0, 0, 10);
			AddElementFieldInfo("GrantedLoanEntity", "LoanDate", typeof(System.String),  false, false, false,  true,  7, 10, 0, 0);
			AddElementFieldInfo("GrantedLoanEntity", "PersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  8, 0, 0, 10);
			AddElementFieldInfo("GrantedLoanEntity", "ReturnedAmount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  9, 0, 0, 15);
			AddElementFieldInfo("GrantedLoanEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  10, 10, 0, 0);
			AddElementFieldInfo("GrantedLoanEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  11, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the GroupEntity EntityType.</summary>
		private void InitGroupEntityInfos()
		{
			// There are fifteen fields here, with indexes 0 to 14. The four Co fields are nullable
			// Doubles at indexes 0 to 3. ParkingCount is stored as a string of at most 4
			// characters, not as a number, so numeric use needs parsing.
			AddFieldIndexEnumForElementName(typeof(GroupFieldIndex), "GroupEntity");
			AddElementFieldInfo("GroupEntity", "CoMetrazh", typeof(System.Nullable<System.Double>),  false, false, false,  true,  0, 0, 0, 15);
			AddElementFieldInfo("GroupEntity", "CoPerson", typeof(System.Nullable<System.Double>),  false, false, false,  true,  1, 0, 0, 15);
			AddElementFieldInfo("GroupEntity", "CoStage", typeof(System.Nullable<System.Double>),  false, false, false,  true,  2, 0, 0, 15);
			AddElementFieldInfo("GroupEntity", "CoUnit", typeof(System.Nullable<System.Double>),  false, false, false,  true,  3, 0, 0, 15);
			AddElementFieldInfo("GroupEntity", "Description", typeof(System.String),  false, false, false,  true,  4, 255, 0, 0);
			AddElementFieldInfo("GroupEntity", "Id", typeof(System.Int32),  true, false, true,  false,  5, 0, 0, 10);
			AddElementFieldInfo("GroupEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  6, 10, 0, 0);
			AddElementFieldInfo("GroupEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  7, 0, 0, 10);
			AddElementFieldInfo("GroupEntity", "Name", typeof(System.String),  false, false, false,  true,  8, 255, 0, 0);
			AddElementFieldInfo("GroupEntity", "ParkingCount", typeof(System.String),  false, false, false,  true,  9, 4, 0, 0);
			// The three Serialof fields share a 50-character cap. Alphabetical order sorts them
			// after ParkingCount and before UpdateDate, giving indexes 10 to 12.
			AddElementFieldInfo("GroupEntity", "SerialofElectricCounter", typeof(System.String),  false, false, false,  true,  10, 50, 0, 0);
			AddElementFieldInfo("GroupEntity", "SerialofGasCounter", typeof(System.String),  false, false, false,  true,  11, 50, 0, 0);
			AddElementFieldInfo("GroupEntity", "SerialofWaterCounter", typeof(System.String),  false, false, false,  true,  12, 50, 0, 0);
			AddElementFieldInfo("GroupEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  13, 10, 0, 0);
			AddElementFieldInfo("GroupEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  14, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the GuaranteeChequeEntity EntityType.</summary>
		private void InitGuaranteeChequeEntityInfos()
		{
			// There are fifteen fields here, with indexes 0 to 14, and all are nullable apart from
			// Id. ChequeDate, ReceivedDate and ReturnDate are 10-character strings like the audit
			// dates.
			AddFieldIndexEnumForElementName(typeof(GuaranteeChequeFieldIndex), "GuaranteeChequeEntity");
			AddElementFieldInfo("GuaranteeChequeEntity", "Amount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  0, 0, 0, 15);
			AddElementFieldInfo("GuaranteeChequeEntity", "Bank", typeof(System.String),  false, false, false,  true,  1, 255, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "Branch", typeof(System.String),  false, false, false,  true,  2, 255, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "ChequeDate", typeof(System.String),  false, false, false,  true,  3, 10, 0, 0);
			// Description here takes the large text cap, while Bank, Branch, Number and Owner are
			// capped at 255.
			AddElementFieldInfo("GuaranteeChequeEntity", "Description", typeof(System.String),  false, false, false,  true,  4, 536870911, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "Id", typeof(System.Int32),  true, false, true,  false,  5, 0, 0, 10);
			AddElementFieldInfo("GuaranteeChequeEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  6, 10, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  7, 0, 0, 10);
			AddElementFieldInfo("GuaranteeChequeEntity", "Number", typeof(System.String),  false, false, false,  true,  8, 255, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "Owner", typeof(System.String),  false, false, false,  true,  9, 255, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "PersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  10, 0, 0, 10);
			AddElementFieldInfo("GuaranteeChequeEntity", "ReceivedDate", typeof(System.String),  false, false, false,  true,  11, 10, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "ReturnDate", typeof(System.String),  false, false, false,  true,  12, 10, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  13, 10, 0, 0);
			AddElementFieldInfo("GuaranteeChequeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  14, 0, 0, 10);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the IncomeTypeEntity EntityType.</summary>
		private void InitIncomeTypeEntityInfos()
		{
			// There are five fields here, with indexes 0 to 4. The primary key is IncomeId rather
			// than Id, and it is read-only and non-nullable. Alphabetical order puts it at index
			// 1, between IncomeGroup and IncomeName.
			AddFieldIndexEnumForElementName(typeof(IncomeTypeFieldIndex), "IncomeTypeEntity");
			AddElementFieldInfo("IncomeTypeEntity", "IncomeGroup", typeof(System.String),  false, false, false,  true,  0, 255, 0, 0);
			AddElementFieldInfo("IncomeTypeEntity", "IncomeId", typeof(System.Int32),  true, false, true,  false,  1, 0, 0, 10);
			AddElementFieldInfo("IncomeTypeEntity", "IncomeName", typeof(System.String),  false, false, false,  true,  2, 255, 0, 0);
			AddElementFieldInfo("IncomeTypeEntity", "IncomeTopGroup", typeof(System.String),  false, false, false,  true,  3, 255, 0, 0);
			// IsSystematic is the only non-nullable field besides the key. Like every Boolean in
			// this class, it carries a length argument of 2.
			AddElementFieldInfo("IncomeTypeEntity", "IsSystematic", typeof(System.Boolean),  false, false, false,  false,  4, 2, 0, 0);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the IssuedChequeEntity EntityType.</summary>
		private void InitIssuedChequeEntityInfos()
		{
			// There are fifteen fields here, with indexes 0 to 14. Besides ChequeDate,
			// ReturnBackDate and VosoolDate are further 10-character date strings, and Ssid is
			// capped at 50.
			AddFieldIndexEnumForElementName(typeof(IssuedChequeFieldIndex), "IssuedChequeEntity");
			AddElementFieldInfo("IssuedChequeEntity", "AccountId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  0, 0, 0, 10);
			AddElementFieldInfo("IssuedChequeEntity", "Amount", typeof(System.Nullable<System.Double>),  false, false, false,  true,  1, 0, 0, 15);
			// CheckBookId and AccountId are plain nullable Int32 values with the foreign-key flag
			// false, like every other field in this class.
			AddElementFieldInfo("IssuedChequeEntity", "CheckBookId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  2, 0, 0, 10);
			AddElementFieldInfo("IssuedChequeEntity", "ChequeDate", typeof(System.String),  false, false, false,  true,  3, 10, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "Comment", typeof(System.String),  false, false, false,  true,  4, 536870911, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "DarVajh", typeof(System.String),  false, false, false,  true,  5, 255, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "Id", typeof(System.Int32),  true, false, true,  false,  6, 0, 0, 10);
			AddElementFieldInfo("IssuedChequeEntity", "InsertDate", typeof(System.String),  false, false, false,  true,  7, 10, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  8, 0, 0, 10);
			AddElementFieldInfo("IssuedChequeEntity", "Number", typeof(System.String),  false, false, false,  true,  9, 255, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "ReturnBackDate", typeof(System.String),  false, false, false,  true,  10, 10, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "Ssid", typeof(System.String),  false, false, false,  true,  11, 50, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "UpdateDate", typeof(System.String),  false, false, false,  true,  12, 10, 0, 0);
			AddElementFieldInfo("IssuedChequeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  13, 0, 0, 10);
			AddElementFieldInfo("IssuedChequeEntity", "VosoolDate", typeof(System.String),  false, false, false,  true,  14, 10, 0, 0);
		}


		/// <summary>Method which initializes all the FieldInfo objects for the LogEntity EntityType.</summary>
		private void InitLogEntityInfos()
		{
			// There are eight fields here, with indexes 0 to 7, and no InsertDate or UpdateDate
			// audit fields, unlike the other entities in this class. Action and Section are
			// nullable Bytes, so any coded values must fit in 0 to 255.
			AddFieldIndexEnumForElementName(typeof(LogFieldIndex), "LogEntity");
			AddElementFieldInfo("LogEntity", "Action", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  0, 0, 0, 3);
			AddElementFieldInfo("LogEntity", "ActionDate", typeof(System.String),  false, false, false,  true,  1, 10, 0, 0);
			// ActionTime is a separate string capped at 8 characters, kept apart from the
			// 10-character ActionDate, so ordering entries by when they happened means combining
			// both.
			AddElementFieldInfo("LogEntity", "ActionTime", typeof(System.String),  false, false, false,  true,  2, 8, 0, 0);
			AddElementFieldInfo("LogEntity", "Description", typeof(System.String),  false, false, false,  true,  3, 536870911, 0, 0);
			// Id is the only non-nullable field of the log entity. ItemId and UserId are nullable
			// Int32 values with no key flag.
			AddElementFieldInfo("LogEntity", "Id", typeof(System.Int32),  true, false, true,  false,  4, 0, 0, 10);
			AddElementFieldInfo("LogEntity", "ItemId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  5, 0, 0, 10);
			AddElementFieldInfo("LogEntity", "Section", typeof(System.Nullable<System.Byte>),  false, false, false,  true,  6, 0, 0, 3);
			AddElementFieldInfo("LogEntity", "UserId", typeof(System.Nullable<System.Int32>),  false, false, false,  true,  7, 0, 0, 10);
		}

		#endregion
	}
}
