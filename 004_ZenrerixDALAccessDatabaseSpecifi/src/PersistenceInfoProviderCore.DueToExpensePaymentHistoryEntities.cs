/*
 * Registers with the LLBLGen Pro persistence info provider how seven entities (dues, dues kinds,
 * dues types, penalty profile statuses, encouragement profiles, their per-group assignments and
 * expense payment history) map onto tables of an Access database. Each private Init method first
 * declares one entity's target table and field count with AddElementMapping, then describes every
 * field's column, nullability, database type, size, identity setting and .NET type with
 * AddElementFieldMapping. The field count and the field indexes must agree, because each field
 * mapping fills one numbered slot of the entity's mapping. The methods share no state except the
 * mapping tables held by the base class.
 */
using System;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using SD.LLBLGen.Pro.DQE.Access;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>ORMPersistenceInfoProvider implementation instance containing all persistence info for all types exposed by the assembly it was generated for.</summary>
	/// <remarks>
	/// Type name: <b>PersistenceInfoProviderCore</b><br />
	/// Code Project: Zenrerix<br />
	///</remarks>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>
		/// Maps the dues entity to the "Dues" table with 22 fields, indexed 0 to 21 in alphabetical
		/// order of field name; adding or removing a field means renumbering the later indexes and
		/// changing the count on the first line.
		/// </summary>
		private void InitDueEntityMappings()
		{
			// Declares the target table as catalog "Zenrerix", schema "Default", table "Dues" with
			// 22 fields. This must run before the field mappings below, since they fill slots that
			// this call sizes.
			this.AddElementMapping("DueEntity", @"Zenrerix", @"Default", "Dues", 22, 0);
			// The arguments after the field and column names are: nullable flag, database type,
			// maximum length, precision, scale, identity flag, identity retrieval name, type
			// converter (none here), .NET type and field index; text columns such as this one
			// carry a maximum length of 255 characters.
			this.AddElementFieldMapping("DueEntity", "AdditionalTitle", "AdditionalTitle", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("DueEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			this.AddElementFieldMapping("DueEntity", "Comments", "Comments", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("DueEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Dates in this table are text columns of at most 10 characters mapped to
			// System.String, not DateTime, so sorting and range filters on them compare text and
			// depend on the format the writers use.
			this.AddElementFieldMapping("DueEntity", "DuesDate", "DuesDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("DueEntity", "DuesKindId", "DuesKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("DueEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// Id is the only non-nullable identity column of this entity; with the identity flag
			// set and "@@IDENTITY" as the retrieval name, inserts do not supply a value and the
			// database-assigned key is read back afterwards.
			this.AddElementFieldMapping("DueEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("DueEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("DueEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			// Boolean columns are declared non-nullable with length 2, so these fields always need
			// a value on save, unlike the nullable integer, double and text fields around them.
			this.AddElementFieldMapping("DueEntity", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 10);
			this.AddElementFieldMapping("DueEntity", "NoPenalty", "NoPenalty", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11);
			this.AddElementFieldMapping("DueEntity", "Paid", "Paid", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 12);
			this.AddElementFieldMapping("DueEntity", "PaidAmount", "PaidAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 13);
			this.AddElementFieldMapping("DueEntity", "PaidDate", "PaidDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14);
			this.AddElementFieldMapping("DueEntity", "PaymentDeadline", "PaymentDeadline", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
			this.AddElementFieldMapping("DueEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
			this.AddElementFieldMapping("DueEntity", "PersonUnitId", "PersonUnitID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 17);
			this.AddElementFieldMapping("DueEntity", "Shared", "Shared", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 18);
			// The field name "UnitIdnew" and the column name "UnitIDNew" differ only in case and
			// are kept exactly as written, since the column name is what queries use.
			this.AddElementFieldMapping("DueEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 19);
			this.AddElementFieldMapping("DueEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 20);
			this.AddElementFieldMapping("DueEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 21);
		}

		/// <summary>
		/// Maps the dues kind entity to the "DuesKind" table with 11 fields (indexes 0 to 10),
		/// following the same order: table declaration first, then one field mapping per slot.
		/// </summary>
		private void InitDuesKindEntityMappings()
		{
			// The count of 11 must match the highest field index below plus one; a mismatch leaves
			// a slot unfilled or an index out of range.
			this.AddElementMapping("DuesKindEntity", @"Zenrerix", @"Default", "DuesKind", 11, 0);
			this.AddElementFieldMapping("DuesKindEntity", "DuesTypeId", "DuesTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// The field is called "Group", which is also the column name; only the mapping layer
			// refers to it, and any hand-written SQL against this column has to take care with the
			// keyword clash.
			this.AddElementFieldMapping("DuesKindEntity", "Group", "Group", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("DuesKindEntity", "HavePenalty", "HavePenalty", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 2);
			// Identity key as in the dues table: non-nullable, database-assigned and read back via
			// "@@IDENTITY" after insert.
			this.AddElementFieldMapping("DuesKindEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("DuesKindEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("DuesKindEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("DuesKindEntity", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			this.AddElementFieldMapping("DuesKindEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("DuesKindEntity", "TopGroup", "TopGroup", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("DuesKindEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("DuesKindEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}

		/// <summary>
		/// Maps the "DuesPenaltyProfileStatus" table with 5 fields to an entity whose name drops
		/// the final "s"; the entity name is the one other code must use to reach this mapping.
		/// </summary>
		private void InitDuesPenaltyProfileStatuEntityMappings()
		{
			// Five fields, indexes 0 to 4, with the identity column placed at index 1 because the
			// order is alphabetical, not key-first.
			this.AddElementMapping("DuesPenaltyProfileStatuEntity", @"Zenrerix", @"Default", "DuesPenaltyProfileStatus", 5, 0);
			this.AddElementFieldMapping("DuesPenaltyProfileStatuEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// The field name "Id" maps to the column "ID"; the column name here is upper case,
			// unlike the "Id" column in the other tables.
			this.AddElementFieldMapping("DuesPenaltyProfileStatuEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			// Like the other dates, the last penalty date is a text column of at most 10
			// characters, so comparing it with other dates means comparing strings.
			this.AddElementFieldMapping("DuesPenaltyProfileStatuEntity", "LastPenaltyDate", "LastPenaltyDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("DuesPenaltyProfileStatuEntity", "NumberOfOccurrence", "NumberOfOccurrence", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("DuesPenaltyProfileStatuEntity", "PenaltyProfileId", "PenaltyProfileID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
		}

		/// <summary>
		/// Maps the "DuesType" table with 6 fields; unlike the other entities in this group, its
		/// key is not an identity column.
		/// </summary>
		private void InitDuesTypeEntityMappings()
		{
			this.AddElementMapping("DuesTypeEntity", @"Zenrerix", @"Default", "DuesType", 6, 0);
			// The identity flag is false and the retrieval name is empty, so the key must be
			// assigned by the caller before insert; it is also non-nullable, so saving without an
			// Id fails.
			this.AddElementFieldMapping("DuesTypeEntity", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("DuesTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("DuesTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("DuesTypeEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("DuesTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("DuesTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}

		/// <summary>
		/// Maps the encouragement profile entity to the "EncouragementProfile" table, the widest
		/// here at 35 fields (indexes 0 to 34). Most settings come as an amount or percent value
		/// paired with a Boolean switch ending in "On".
		/// </summary>
		private void InitEncouragementProfileEntityMappings()
		{
			// The count of 35 must be changed together with the field list; for example, adding
			// one field that sorts after "UpdatePersonId" needs index 35 and a count of 36.
			this.AddElementMapping("EncouragementProfileEntity", @"Zenrerix", @"Default", "EncouragementProfile", 35, 0);
			this.AddElementFieldMapping("EncouragementProfileEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("EncouragementProfileEntity", "EnoughCreditAmount", "EnoughCreditAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			// Each "On" switch is a non-nullable Boolean, while the amount or percent it goes with
			// is a nullable Double, so a profile can hold a switch with no value set.
			this.AddElementFieldMapping("EncouragementProfileEntity", "EnoughCreditAmountOn", "EnoughCreditAmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 2);
			this.AddElementFieldMapping("EncouragementProfileEntity", "EnoughCreditOn", "EnoughCreditOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			// Amounts and percents share the Double type with precision 15, so percents are stored
			// as plain numbers and are not limited to a range by the mapping.
			this.AddElementFieldMapping("EncouragementProfileEntity", "EnoughCreditPercent", "EnoughCreditPercent", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			this.AddElementFieldMapping("EncouragementProfileEntity", "EnoughCreditPercentOn", "EnoughCreditPercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 5);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDealler", "GoodDealler", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerAmount", "GoodDeallerAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 7);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerAmountOn", "GoodDeallerAmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 8);
			// Month and day counts use SmallInt with precision 5, mapped to System.Int16, so
			// values above 32767 do not fit the .NET field.
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerMonths", "GoodDeallerMonths", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 9);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerPercent", "GoodDeallerPercent", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 10);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerPercentOn", "GoodDeallerPercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11);
			this.AddElementFieldMapping("EncouragementProfileEntity", "GoodDeallerToDay", "GoodDeallerToDay", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 12);
			// The key sits at index 13 because fields are numbered alphabetically; it is an
			// identity read back via "@@IDENTITY".
			this.AddElementFieldMapping("EncouragementProfileEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 13);
			this.AddElementFieldMapping("EncouragementProfileEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14);
			this.AddElementFieldMapping("EncouragementProfileEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15);
			this.AddElementFieldMapping("EncouragementProfileEntity", "MaxAmount", "MaxAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 16);
			this.AddElementFieldMapping("EncouragementProfileEntity", "MaxAmountOn", "MaxAmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 17);
			this.AddElementFieldMapping("EncouragementProfileEntity", "MaxPercent", "MaxPercent", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 18);
			this.AddElementFieldMapping("EncouragementProfileEntity", "MaxPercentOn", "MaxPercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19);
			this.AddElementFieldMapping("EncouragementProfileEntity", "OnlyForWithoutDebtPerson", "OnlyForWithoutDebtPerson", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 20);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidOnline", "PaidOnline", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 21);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidOnlineAmount", "PaidOnlineAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 22);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidOnlineAmountOn", "PaidOnlineAmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 23);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidOnlinePercent", "PaidOnlinePercent", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 24);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidOnlinePercentOn", "PaidOnlinePercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 25);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDate", "PaidToDate", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 26);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDateAmount", "PaidToDateAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 27);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDateAmountOn", "PaidToDateAmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 28);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDateDay", "PaidToDateDay", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 29);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDatePercent", "PaidToDatePercent", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 30);
			this.AddElementFieldMapping("EncouragementProfileEntity", "PaidToDatePercentOn", "PaidToDatePercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 31);
			this.AddElementFieldMapping("EncouragementProfileEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 32);
			this.AddElementFieldMapping("EncouragementProfileEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 33);
			this.AddElementFieldMapping("EncouragementProfileEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 34);
		}

		/// <summary>
		/// Maps the table that links an encouragement profile to a group, dues type and dues kind,
		/// with 10 fields (indexes 0 to 9).
		/// </summary>
		private void InitEncouragementProfileForDuesTypeAndKindInGroupEntityMappings()
		{
			// The entity name and the table name "EncouragementProfileForDuesTypeAndKindInGroups"
			// differ only by the trailing "s"; both strings must be kept exact.
			this.AddElementMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", @"Zenrerix", @"Default", "EncouragementProfileForDuesTypeAndKindInGroups", 10, 0);
			// Active is a non-nullable Boolean, so every link row carries an explicit on or off
			// state, while the four foreign key columns that follow are nullable.
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "DuesKindId", "DuesKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "DuesTypeId", "DuesTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "EncouragementProfileId", "EncouragementProfileID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// Identity key at index 5, assigned by the database and read back via "@@IDENTITY".
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroupEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}

		/// <summary>
		/// Maps the expense payment history entity to the "ExpensePaymentHistory" table with 17
		/// fields (indexes 0 to 16), mostly nullable integer references to related records.
		/// </summary>
		private void InitExpensePaymentHistoryEntityMappings()
		{
			// The count of 17 covers fields from "AccountId" at index 0 to "UpdatePersonId" at
			// index 16.
			this.AddElementMapping("ExpensePaymentHistoryEntity", @"Zenrerix", @"Default", "ExpensePaymentHistory", 17, 0);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "AccountId", "AccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "AccountTransferId", "AccountTransferID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "ChequeId", "ChequeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Comment is a LongVarWChar column with maximum length 536870911, the only long-text
			// field here; the other text fields are limited to 255, 50 or 10 characters.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// The field name "Id" maps to the column "ID"; identity, non-nullable and read back
			// via "@@IDENTITY" after insert.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "PayDate", "PayDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			// PayKind is text limited to 50 characters; longer values do not fit the column.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "PayKind", "PayKind", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "RecMoneyId", "RecMoneyID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			// ReferenceId is text of up to 255 characters, not an integer like the other "Id"
			// fields, so it is compared and filtered as a string.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "ReferenceId", "ReferenceID", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 12);
			// ToCredit is the only non-nullable field besides the key, so every history row needs
			// an explicit true or false.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "ToCredit", "ToCredit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 13);
			// TopId is a nullable integer like the other reference fields; the mapping sets no
			// link to any table for it.
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "TopId", "TopID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
			this.AddElementFieldMapping("ExpensePaymentHistoryEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
		}
	}
}
