/*
 * Describes to LLBLGen Pro how nine entity types map onto database tables and columns, as one part
 * of a partial persistence-info provider. Each private Init method declares an element first,
 * giving its catalog, schema, table name and field count. It then adds one field mapping per
 * field. A field mapping gives the entity field name, column name, nullability, an OleDb type
 * name, length, precision, scale, identity flag and identity source, type converter, .NET type and
 * slot index. The entity name string ties an element call to its field calls, so it must be
 * spelled the same in all of them.
 */
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.EntityClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <inheritdoc />
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>Init persistence info for the entity type: ExpenseTypeDivisionMethodEntity</summary>
		private void InitExpenseTypeDivisionMethodEntityMappings()
		{
			// Declares the ExpenseTypeDivisionMethod table under catalog Zenrerix and schema
			// Default with 29 fields. That count equals the field mappings below, which use
			// indices 0 through 28. Adding or removing a column therefore means changing this
			// number and keeping the indices contiguous.
			this.AddElementMapping("ExpenseTypeDivisionMethodEntity", @"Zenrerix", @"Default", "ExpenseTypeDivisionMethod", 29, 0);
			// The fifteen By... fields are nullable UnsignedTinyInt columns read as System.Byte,
			// so each holds 0 to 255 or null. Their precision of 3 is the digit count of 255.
			// Indices follow the alphabetical order of the field names, so a new field placed in
			// that order shifts every later index.
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByMetrazhForAllUnit", "ByMetrazhForAllUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 0);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByMetrazhForNonemptyUnit", "ByMetrazhForNonemptyUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 1);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByMetrazhForSpecifiedUnits", "ByMetrazhForSpecifiedUnits", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 2);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonForAllUnit", "ByPersonForAllUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 3);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonForNonemptyUnit", "ByPersonForNonemptyUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 4);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonForSpecifiedUnits", "ByPersonForSpecifiedUnits", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 5);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonStageForAllUnit", "ByPersonStageForAllUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 6);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonStageForNonemptyUnit", "ByPersonStageForNonemptyUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 7);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByPersonStageForSpecifiedUnits", "ByPersonStageForSpecifiedUnits", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 8);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByStageForAllUnit", "ByStageForAllUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 9);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByStageForNonemptyUnit", "ByStageForNonemptyUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 10);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByStageForSpecifiedUnits", "ByStageForSpecifiedUnits", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 11);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByUnitCountForAllUnit", "ByUnitCountForAllUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 12);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByUnitCountForNonemptyUnit", "ByUnitCountForNonemptyUnit", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 13);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "ByUnitCountForSpecifiedUnits", "ByUnitCountForSpecifiedUnits", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 14);
			// CalcForEmptyUnit, CalcForNonEmptyUnit and CalcForSomeUnit are Boolean columns marked
			// not nullable, so the column accepts no null. Their Percent and Weight companions are
			// nullable Int32 with precision 10, the digit count of Int32.MaxValue (2147483647).
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnit", "CalcForEmptyUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 15);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnitPercent", "CalcForEmptyUnitPercent", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForEmptyUnitWeight", "CalcForEmptyUnitWeight", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 17);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForNonEmptyUnit", "CalcForNonEmptyUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 18);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForNonEmptyUnitPercent", "CalcForNonEmptyUnitPercent", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 19);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForSomeUnit", "CalcForSomeUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 20);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CalcForSomeUnitPercent", "CalcForSomeUnitPercent", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 21);
			// The third argument is the column name used against the table, and here it differs
			// from the field name only in casing, CostKindId to CostKindID. Renaming the entity
			// field must leave this string unchanged.
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 22);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "DivideSubscriptionSeparately", "DivideSubscriptionSeparately", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 23);
			// CostKindId and GroupId are the only non-nullable integer columns in this table, and
			// the table declares no identity field.
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 24);
			// InsertDate and UpdateDate are VarWChar columns of length 10 read as System.String
			// with no type converter. Dates therefore travel as text of at most 10 characters, and
			// parsing or formatting them is up to the caller. Every date-named field in this file
			// is mapped the same way.
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 25);
			// InsertPersonId and UpdatePersonId are nullable Int32, so code reading them must
			// handle null.
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 26);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 27);
			this.AddElementFieldMapping("ExpenseTypeDivisionMethodEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 28);
		}

		/// <summary>Init persistence info for the entity type: ExpenseTypeUnitEntity</summary>
		private void InitExpenseTypeUnitEntityMappings()
		{
			// ExpenseTypeUnit has 5 fields with indices 0 to 4.
			this.AddElementMapping("ExpenseTypeUnitEntity", @"Zenrerix", @"Default", "ExpenseTypeUnit", 5, 0);
			this.AddElementFieldMapping("ExpenseTypeUnitEntity", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("ExpenseTypeUnitEntity", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// Id is an identity field: the ninth argument is true, and @@IDENTITY is named as the
			// source of the generated value, which is read back after an insert. Here the column
			// keeps the casing Id, while several tables below name it ID.
			this.AddElementFieldMapping("ExpenseTypeUnitEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			// UnitId_ is a non-nullable string of up to 255 characters, and UnitIdnew beside it is
			// a nullable Int32. The field names and the column names UnitID_ and UnitIDNew must be
			// kept exactly as written, including the trailing underscore.
			this.AddElementFieldMapping("ExpenseTypeUnitEntity", "UnitId_", "UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("ExpenseTypeUnitEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
		}

		/// <summary>Init persistence info for the entity type: ExpenseUnitPortionBasedOnParameterEntity</summary>
		private void InitExpenseUnitPortionBasedOnParameterEntityMappings()
		{
			// The table name is plural, ExpenseUnitPortionBasedOnParameters, while the entity name
			// is singular, so the fourth argument is the table name as it exists. The table has 12
			// fields with indices 0 to 11.
			this.AddElementMapping("ExpenseUnitPortionBasedOnParameterEntity", @"Zenrerix", @"Default", "ExpenseUnitPortionBasedOnParameters", 12, 0);
			// Amount and CostId are not nullable here; Amount is a Double with precision 15.
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// DaysNumber is a nullable SmallInt read as System.Int16, so it ranges from -32768 to
			// 32767; its precision of 5 is that range's digit count.
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "DaysNumber", "DaysNumber", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 2);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Identity key whose value comes from @@IDENTITY after insert; its column is spelled
			// Id.
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// UnitPersonCount is a nullable UnsignedTinyInt read as System.Byte, so a count above
			// 255 cannot be stored.
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "UnitPersonCount", "UnitPersonCount", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 9);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameterEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary>Init persistence info for the entity type: ExpenseUnitUsageHistoryEntity</summary>
		private void InitExpenseUnitUsageHistoryEntityMappings()
		{
			// ExpenseUnitUsageHistory has 12 fields, and every field except Id is nullable.
			// Readers must therefore expect null in the cost, group, unit, counter and usage
			// values.
			this.AddElementMapping("ExpenseUnitUsageHistoryEntity", @"Zenrerix", @"Default", "ExpenseUnitUsageHistory", 12, 0);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// CounterNumber and Usage are nullable Double columns with precision 15.
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "CounterNumber", "CounterNumber", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			// GroupId_ maps to column GroupID_, with the trailing underscore kept on both sides.
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "GroupId_", "GroupID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Identity key filled from @@IDENTITY after insert; the column is spelled ID, unlike
			// the Id column in the two tables above.
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// UnitId_ here is a nullable VarWChar of length 30, while ExpenseTypeUnit's UnitId_
			// allows 255. A value taken from that column fits here only if it is at most 30
			// characters.
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "UnitId_", "UnitID_", true, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("ExpenseUnitUsageHistoryEntity", "Usage", "Usage", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 11);
		}

		/// <summary>Init persistence info for the entity type: ExtraTransactionEntity</summary>
		private void InitExtraTransactionEntityMappings()
		{
			// ExtraTransaction has 12 fields with indices 0 to 11; only Id is not nullable.
			this.AddElementMapping("ExtraTransactionEntity", @"Zenrerix", @"Default", "ExtraTransaction", 12, 0);
			this.AddElementFieldMapping("ExtraTransactionEntity", "AccountId", "AccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("ExtraTransactionEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// DepositAmount and WithdrawAmount are separate nullable Double columns, so a row can
			// carry either, both or neither.
			this.AddElementFieldMapping("ExtraTransactionEntity", "DepositAmount", "DepositAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			// Description uses LongVarWChar with a maximum length of 536870911, the long-text
			// mapping. GrantedLoans and Groups instead store Description as VarWChar of 255.
			this.AddElementFieldMapping("ExtraTransactionEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			// Identity key filled from @@IDENTITY after insert, stored in column ID.
			this.AddElementFieldMapping("ExtraTransactionEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ExtraTransactionEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ExtraTransactionEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("ExtraTransactionEntity", "RecMoneyId", "RecMoneyID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// TransDate is text of at most 10 characters, like the insert and update dates.
			this.AddElementFieldMapping("ExtraTransactionEntity", "TransDate", "TransDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("ExtraTransactionEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("ExtraTransactionEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("ExtraTransactionEntity", "WithdrawAmount", "WithdrawAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 11);
		}

		/// <summary>Init persistence info for the entity type: GrantedLoanEntity</summary>
		private void InitGrantedLoanEntityMappings()
		{
			// Maps GrantedLoanEntity onto the plural table GrantedLoans with 12 fields.
			this.AddElementMapping("GrantedLoanEntity", @"Zenrerix", @"Default", "GrantedLoans", 12, 0);
			// Amount is nullable here, unlike the non-nullable Amount in
			// ExpenseUnitPortionBasedOnParameters.
			this.AddElementFieldMapping("GrantedLoanEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("GrantedLoanEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("GrantedLoanEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("GrantedLoanEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Identity key filled from @@IDENTITY after insert, in column ID.
			this.AddElementFieldMapping("GrantedLoanEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("GrantedLoanEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("GrantedLoanEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// LoanDate is a 10-character text date read as System.String.
			this.AddElementFieldMapping("GrantedLoanEntity", "LoanDate", "LoanDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("GrantedLoanEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// ReturnedAmount is a nullable Double kept beside Amount. Code comparing the two must
			// handle null in either.
			this.AddElementFieldMapping("GrantedLoanEntity", "ReturnedAmount", "ReturnedAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 9);
			this.AddElementFieldMapping("GrantedLoanEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("GrantedLoanEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary>Init persistence info for the entity type: GroupEntity</summary>
		private void InitGroupEntityMappings()
		{
			// GroupEntity maps onto the table Groups with 15 fields, indices 0 to 14.
			this.AddElementMapping("GroupEntity", @"Zenrerix", @"Default", "Groups", 15, 0);
			// CoMetrazh, CoPerson, CoStage and CoUnit are nullable Double columns with precision
			// 15.
			this.AddElementFieldMapping("GroupEntity", "CoMetrazh", "CoMetrazh", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("GroupEntity", "CoPerson", "CoPerson", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			this.AddElementFieldMapping("GroupEntity", "CoStage", "CoStage", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			this.AddElementFieldMapping("GroupEntity", "CoUnit", "CoUnit", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
			this.AddElementFieldMapping("GroupEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			// Identity key filled from @@IDENTITY after insert, in column ID.
			this.AddElementFieldMapping("GroupEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("GroupEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("GroupEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("GroupEntity", "Name", "Name", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			// ParkingCount is stored as VarWChar of length 4 and read as System.String, so a value
			// such as "12" arrives as text and must be parsed before any arithmetic. Values longer
			// than 4 characters do not fit the column.
			this.AddElementFieldMapping("GroupEntity", "ParkingCount", "ParkingCount", true, "VarWChar", 4, 0, 0, false, "", null, typeof(System.String), 9);
			// The three Serialof... fields are nullable strings of up to 50 characters. Their
			// column names keep the lowercase "of" exactly as written.
			this.AddElementFieldMapping("GroupEntity", "SerialofElectricCounter", "SerialofElectricCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("GroupEntity", "SerialofGasCounter", "SerialofGasCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 11);
			this.AddElementFieldMapping("GroupEntity", "SerialofWaterCounter", "SerialofWaterCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("GroupEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("GroupEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary>Init persistence info for the entity type: GuaranteeChequeEntity</summary>
		private void InitGuaranteeChequeEntityMappings()
		{
			// GuaranteeChequeEntity maps onto the table GuaranteeCheques with 15 fields; only Id
			// is not nullable.
			this.AddElementMapping("GuaranteeChequeEntity", @"Zenrerix", @"Default", "GuaranteeCheques", 15, 0);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Bank", "Bank", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Branch", "Branch", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			// ChequeDate, ReceivedDate and ReturnDate are all 10-character text dates read as
			// System.String.
			this.AddElementFieldMapping("GuaranteeChequeEntity", "ChequeDate", "ChequeDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			// Description is long text, as in ExtraTransaction, while Bank, Branch, Number and
			// Owner are capped at 255 characters.
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 4);
			// Identity key filled from @@IDENTITY after insert, in column ID.
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// Number is stored as text, so leading zeros or non-digit characters in a cheque
			// number are kept as given.
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Number", "Number", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "Owner", "Owner", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "ReceivedDate", "ReceivedDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "ReturnDate", "ReturnDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("GuaranteeChequeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary>Init persistence info for the entity type: IncomeTypeEntity</summary>
		private void InitIncomeTypeEntityMappings()
		{
			// IncomeType has 5 fields with indices 0 to 4.
			this.AddElementMapping("IncomeTypeEntity", @"Zenrerix", @"Default", "IncomeType", 5, 0);
			this.AddElementFieldMapping("IncomeTypeEntity", "IncomeGroup", "IncomeGroup", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			// The identity key here is named IncomeId, in both field and column, rather than Id.
			// It is filled from @@IDENTITY after insert.
			this.AddElementFieldMapping("IncomeTypeEntity", "IncomeId", "IncomeId", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("IncomeTypeEntity", "IncomeName", "IncomeName", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("IncomeTypeEntity", "IncomeTopGroup", "IncomeTopGroup", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			// IsSystematic is a non-nullable Boolean, so the column accepts no null.
			this.AddElementFieldMapping("IncomeTypeEntity", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
		}
	}
}
