/*
 * Registers LLBLGen Pro persistence mappings that tie one entity and ten typed views to their
 * database tables and columns. Each private method first calls AddElementMapping with the element
 * name, the catalog and schema, the target table name and a field count, and then calls
 * AddElementFieldMapping once per field. Each field call gives the field name used in code, the
 * source column name, a nullable flag, the database type, length, precision and scale, an identity
 * flag with its value source, an optional converter (always null here), the .NET type and the
 * field's index. Nothing is shared between the methods except what they add through these two
 * base-class calls.
 */
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>Inits the mappings of the entity: VirtualAccountForDuesTypeAndKindEntity.</summary>
		private void InitVirtualAccountForDuesTypeAndKindEntityMappings()
		{
			// Elements
			AddElementMapping("VirtualAccountForDuesTypeAndKindEntity", @"Zenrerix", @"Default", "VirtualAccountForDuesTypeAndKind", 9, 0);

			// Element fields
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			// The second argument is the field name that code refers to and the third is the
			// column name in the table, so DuesKindId reads the DuesKindID column. Renaming a
			// database column means changing only the third argument.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "DuesKindId", "DuesKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// Unlike Active, this field and every later one except Id pass true for nullability,
			// so loaded values may be null.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "DuesTypeId", "DuesTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// Id is the only field here flagged as identity, with "@@IDENTITY" as its value
			// source, so the database assigns it on insert. It is also not nullable. The entity's
			// fields are indexed in alphabetical order of name, which is why Id sits at index 3
			// rather than 0.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 3);
			// Dates are kept as text: VarWChar with length 10, mapped to System.String. Ordering
			// and comparison in queries are therefore text ordering, and a value longer than 10
			// characters does not fit the column.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			// InsertPersonId is a plain nullable Integer and is not tied to any other element in
			// these mappings.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// UpdateDate uses the same 10-character nullable text type as InsertDate at index 4.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// This is the last index, 8, so the nine calls fill indexes 0 through 8 and match the
			// count of 9 passed to AddElementMapping above. Adding a field means raising that
			// count and giving the new field the next free index.
			AddElementFieldMapping("VirtualAccountForDuesTypeAndKindEntity", "VirtualAccountId", "VirtualAccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
		
		/// <summary>Inits the mappings of the typed view: Account1TypedView.</summary>
		private void InitAccount1TypedViewMappings()
		{
			// Elements
			AddElementMapping("Account1TypedView", @"Zenrerix", @"Default", "Accounts", 8);

			// Element fields
			AddElementFieldMapping("Account1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Typed view mappings call AddElementMapping with five arguments and no trailing
			// index, and every field passes false for nullability, false for identity and
			// string.Empty as the value source. The element name Account1TypedView differs from
			// the table name Accounts, so lookups use the first name and SQL uses the second.
			AddElementFieldMapping("Account1TypedView", "Name", "Name", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// Boolean columns give a length of 2 with precision and scale 0 and map to
			// System.Boolean.
			AddElementFieldMapping("Account1TypedView", "Enabled", "Enabled", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 2);
			// Numeric columns give length 0 and a precision (15 for Double, 10 for Integer), while
			// text columns give a length and precision 0. InitialAmount therefore arrives as a
			// System.Double.
			AddElementFieldMapping("Account1TypedView", "InitialAmount", "InitialAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			// These audit columns are declared not nullable, unlike the same-named columns on
			// VirtualAccountForDuesTypeAndKindEntity.
			AddElementFieldMapping("Account1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			AddElementFieldMapping("Account1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			AddElementFieldMapping("Account1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			// Index 7 is the last of eight, matching the count of 8 given for Accounts.
			AddElementFieldMapping("Account1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
		}
		
		/// <summary>Inits the mappings of the typed view: AccountTransfer1TypedView.</summary>
		private void InitAccountTransfer1TypedViewMappings()
		{
			// Elements
			AddElementMapping("AccountTransfer1TypedView", @"Zenrerix", @"Default", "AccountTransfer", 12);

			// Element fields
			AddElementFieldMapping("AccountTransfer1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// CostId and DuesId are plain Integer columns, and each typed view maps its own copy
			// of them without referring to another element.
			AddElementFieldMapping("AccountTransfer1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			AddElementFieldMapping("AccountTransfer1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			// SourceAccountId and TargetAccountId are two separate Integer columns in the same
			// row, so one transfer row carries both account ids.
			AddElementFieldMapping("AccountTransfer1TypedView", "SourceAccountId", "SourceAccountID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			AddElementFieldMapping("AccountTransfer1TypedView", "TargetAccountId", "TargetAccountID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			// TransferDate keeps the 10-character text date form.
			AddElementFieldMapping("AccountTransfer1TypedView", "TransferDate", "TransferDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			// The time of the transfer sits in a separate 8-character text column rather than
			// sharing one column with the date, so a query that filters on date and time must use
			// both fields.
			AddElementFieldMapping("AccountTransfer1TypedView", "TransferTime", "TransferTime", false, "VarWChar", 8, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			// Amount is a Double with precision 15, the same form as InitialAmount in
			// Account1TypedView.
			AddElementFieldMapping("AccountTransfer1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 7);
			AddElementFieldMapping("AccountTransfer1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			AddElementFieldMapping("AccountTransfer1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
			AddElementFieldMapping("AccountTransfer1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 10);
			// Twelve calls fill indexes 0 through 11, matching the count of 12 passed for
			// AccountTransfer.
			AddElementFieldMapping("AccountTransfer1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 11);
		}
		
		/// <summary>Inits the mappings of the typed view: Asnad1TypedView.</summary>
		private void InitAsnad1TypedViewMappings()
		{
			// Elements
			AddElementMapping("Asnad1TypedView", @"Zenrerix", @"Default", "Asnad", 17);

			// Element fields
			AddElementFieldMapping("Asnad1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Asnad1TypedView maps the Asnad table. Most of its 17 fields are Integer id columns
			// of the same shape: not nullable, precision 10 and mapped to System.Int32.
			AddElementFieldMapping("Asnad1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// Comment is the only text column in this view apart from the two dates, and it is
			// limited to 255 characters.
			AddElementFieldMapping("Asnad1TypedView", "Comment", "Comment", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("Asnad1TypedView", "NoteId", "NoteID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			AddElementFieldMapping("Asnad1TypedView", "RecMoneyId", "RecMoneyID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			AddElementFieldMapping("Asnad1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			AddElementFieldMapping("Asnad1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			AddElementFieldMapping("Asnad1TypedView", "IssuedChequeId", "IssuedChequeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			// PersonUnitId and PersonId are distinct columns at indexes 8 and 6, so both values
			// are read for each row.
			AddElementFieldMapping("Asnad1TypedView", "PersonUnitId", "PersonUnitID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
			AddElementFieldMapping("Asnad1TypedView", "ProjectId", "ProjectID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
			AddElementFieldMapping("Asnad1TypedView", "ContractId", "ContractID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 10);
			AddElementFieldMapping("Asnad1TypedView", "ContractTypeId", "ContractTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 11);
			// ContractPeriodicServiceId at index 12 is the last id column before the four audit
			// columns.
			AddElementFieldMapping("Asnad1TypedView", "ContractPeriodicServiceId", "ContractPeriodicServiceID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 12);
			AddElementFieldMapping("Asnad1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 13);
			AddElementFieldMapping("Asnad1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 14);
			AddElementFieldMapping("Asnad1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 15);
			// Index 16 closes the list of 17 fields. Inserting a field in the middle means
			// shifting every later index and raising the count in AddElementMapping.
			AddElementFieldMapping("Asnad1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 16);
		}
		
		/// <summary>Inits the mappings of the typed view: Asset1TypedView.</summary>
		private void InitAsset1TypedViewMappings()
		{
			// Elements
			AddElementMapping("Asset1TypedView", @"Zenrerix", @"Default", "Assets", 11);

			// Element fields
			AddElementFieldMapping("Asset1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Asset1TypedView maps the Assets table under a singular element name, in the same way
			// Account1TypedView maps Accounts.
			AddElementFieldMapping("Asset1TypedView", "AssetTypeId", "AssetTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			AddElementFieldMapping("Asset1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			// CountAmount is a Double rather than an Integer, so fractional quantities load as
			// System.Double.
			AddElementFieldMapping("Asset1TypedView", "CountAmount", "CountAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			// Description uses the LongVarWChar type with its own large length, in place of the
			// 255-character VarWChar used for shorter text.
			AddElementFieldMapping("Asset1TypedView", "Description", "Description", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			AddElementFieldMapping("Asset1TypedView", "IsFund", "IsFund", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 5);
			// StockThresholdAlarm is a Double of the same form as CountAmount, so the two values
			// can be compared directly as System.Double.
			AddElementFieldMapping("Asset1TypedView", "StockThresholdAlarm", "StockThresholdAlarm", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 6);
			AddElementFieldMapping("Asset1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			AddElementFieldMapping("Asset1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
			AddElementFieldMapping("Asset1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 9);
			// Eleven fields fill indexes 0 through 10, matching the count of 11.
			AddElementFieldMapping("Asset1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 10);
		}
		
		/// <summary>Inits the mappings of the typed view: AssetHistory1TypedView.</summary>
		private void InitAssetHistory1TypedViewMappings()
		{
			// Elements
			AddElementMapping("AssetHistory1TypedView", @"Zenrerix", @"Default", "AssetHistory", 12);

			// Element fields
			AddElementFieldMapping("AssetHistory1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// ActionDate comes right after Id at index 1, while the audit dates follow at indexes
			// 8 and 10. All three use the same 10-character text form.
			AddElementFieldMapping("AssetHistory1TypedView", "ActionDate", "ActionDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// Action is text of at most 30 characters.
			AddElementFieldMapping("AssetHistory1TypedView", "Action", "Action", false, "VarWChar", 30, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("AssetHistory1TypedView", "CountAmount", "CountAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			AddElementFieldMapping("AssetHistory1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			AddElementFieldMapping("AssetHistory1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			// The field name AssetserialId is spelled with a lower-case s, matching its column
			// AssetserialID, and code must use it exactly as written.
			AddElementFieldMapping("AssetHistory1TypedView", "AssetserialId", "AssetserialID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			AddElementFieldMapping("AssetHistory1TypedView", "AssetId", "AssetID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			AddElementFieldMapping("AssetHistory1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			AddElementFieldMapping("AssetHistory1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
			AddElementFieldMapping("AssetHistory1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 10);
			// Index 11 closes the 12 fields counted for AssetHistory.
			AddElementFieldMapping("AssetHistory1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 11);
		}
		
		/// <summary>Inits the mappings of the typed view: AssetSerial1TypedView.</summary>
		private void InitAssetSerial1TypedViewMappings()
		{
			// Elements
			AddElementMapping("AssetSerial1TypedView", @"Zenrerix", @"Default", "AssetSerial", 16);

			// Element fields
			AddElementFieldMapping("AssetSerial1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("AssetSerial1TypedView", "AssetId", "AssetID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// SerialNumber and AssetNumber are 100-character text columns, so any leading zeros or
			// letters in them are kept as written.
			AddElementFieldMapping("AssetSerial1TypedView", "SerialNumber", "SerialNumber", false, "VarWChar", 100, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("AssetSerial1TypedView", "AssetNumber", "AssetNumber", false, "VarWChar", 100, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			// Status is free text of at most 20 characters. Nothing in the mapping limits which
			// values it holds.
			AddElementFieldMapping("AssetSerial1TypedView", "Status", "Status", false, "VarWChar", 20, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			// Description uses the same long text type as the Description field in
			// Asset1TypedView.
			AddElementFieldMapping("AssetSerial1TypedView", "Description", "Description", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			AddElementFieldMapping("AssetSerial1TypedView", "InstallDate", "InstallDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			AddElementFieldMapping("AssetSerial1TypedView", "InstallPlace", "InstallPlace", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			// ServiceAlarmDays is a SmallInt with precision 5 mapped to System.Int16, so it holds
			// values from -32768 to 32767 only.
			AddElementFieldMapping("AssetSerial1TypedView", "ServiceAlarmDays", "ServiceAlarmDays", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 8);
			// InitialValue and CurrentValue are both Doubles with precision 15, stored side by
			// side in each row.
			AddElementFieldMapping("AssetSerial1TypedView", "InitialValue", "InitialValue", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 9);
			AddElementFieldMapping("AssetSerial1TypedView", "CurrentValue", "CurrentValue", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 10);
			// WarrantyDate, like InstallDate at index 6, is a 10-character text date.
			AddElementFieldMapping("AssetSerial1TypedView", "WarrantyDate", "WarrantyDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 11);
			AddElementFieldMapping("AssetSerial1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 12);
			AddElementFieldMapping("AssetSerial1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 13);
			AddElementFieldMapping("AssetSerial1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 14);
			// Sixteen calls fill indexes 0 through 15, matching the count of 16.
			AddElementFieldMapping("AssetSerial1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 15);
		}
		
		/// <summary>Inits the mappings of the typed view: AssetType1TypedView.</summary>
		private void InitAssetType1TypedViewMappings()
		{
			// Elements
			AddElementMapping("AssetType1TypedView", @"Zenrerix", @"Default", "AssetType", 8);

			// Element fields
			AddElementFieldMapping("AssetType1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Title, TopGroup and Group are each text of at most 255 characters. The column name
			// Group is passed exactly as it stands.
			AddElementFieldMapping("AssetType1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			AddElementFieldMapping("AssetType1TypedView", "TopGroup", "TopGroup", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("AssetType1TypedView", "Group", "Group", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			AddElementFieldMapping("AssetType1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			AddElementFieldMapping("AssetType1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			AddElementFieldMapping("AssetType1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			// Index 7 closes the eight fields of AssetType.
			AddElementFieldMapping("AssetType1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
		}
		
		/// <summary>Inits the mappings of the typed view: Call1TypedView.</summary>
		private void InitCall1TypedViewMappings()
		{
			// Elements
			AddElementMapping("Call1TypedView", @"Zenrerix", @"Default", "Calls", 6);

			// Element fields
			AddElementFieldMapping("Call1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Call1TypedView has no audit columns, so its six fields end with Note at index 5.
			AddElementFieldMapping("Call1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// CallDateTime holds the date and time together in one 20-character text column,
			// unlike AccountTransfer1TypedView, which splits them into two columns.
			AddElementFieldMapping("Call1TypedView", "CallDateTime", "CallDateTime", false, "VarWChar", 20, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			// Number is text of up to 20 characters, not an Integer, so its characters are kept as
			// stored.
			AddElementFieldMapping("Call1TypedView", "Number", "Number", false, "VarWChar", 20, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			AddElementFieldMapping("Call1TypedView", "Answered", "Answered", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 4);
			// Note uses the long text type, like Description in Asset1TypedView.
			AddElementFieldMapping("Call1TypedView", "Note", "Note", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 5);
		}
		
		/// <summary>Inits the mappings of the typed view: CheckBook1TypedView.</summary>
		private void InitCheckBook1TypedViewMappings()
		{
			// Elements
			AddElementMapping("CheckBook1TypedView", @"Zenrerix", @"Default", "CheckBook", 10);

			// Element fields
			AddElementFieldMapping("CheckBook1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// In this view, Id maps to a column named Id rather than ID as in the other typed
			// views, so the third argument follows the table's own spelling.
			AddElementFieldMapping("CheckBook1TypedView", "Title", "Title", false, "VarWChar", 150, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			AddElementFieldMapping("CheckBook1TypedView", "AccountId", "AccountID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			AddElementFieldMapping("CheckBook1TypedView", "IssueDate", "IssueDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			// StartNumber and EndNumber are two Integer columns at indexes 4 and 5. The mapping
			// does not require StartNumber to be less than or equal to EndNumber.
			AddElementFieldMapping("CheckBook1TypedView", "StartNumber", "StartNumber", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			AddElementFieldMapping("CheckBook1TypedView", "EndNumber", "EndNumber", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			AddElementFieldMapping("CheckBook1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			AddElementFieldMapping("CheckBook1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			AddElementFieldMapping("CheckBook1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			// Ten calls fill indexes 0 through 9, matching the count of 10.
			AddElementFieldMapping("CheckBook1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
		}
		
		/// <summary>Inits the mappings of the typed view: CoefficientStage1TypedView.</summary>
		private void InitCoefficientStage1TypedViewMappings()
		{
			// Elements
			AddElementMapping("CoefficientStage1TypedView", @"Zenrerix", @"Default", "CoefficientStage", 7);

			// Element fields
			AddElementFieldMapping("CoefficientStage1TypedView", "StageNo", "StageNO", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 0);
			// CoefficientStage1TypedView has no Id field. Its index 0 is StageNo, which is read
			// from the column StageNO as an Int16, and StageValue follows at index 1 as a Double.
			AddElementFieldMapping("CoefficientStage1TypedView", "StageValue", "StageValue", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 1);
			// GroupId is a plain Integer column, of the same form as GroupId in Asset1TypedView.
			AddElementFieldMapping("CoefficientStage1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			AddElementFieldMapping("CoefficientStage1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			AddElementFieldMapping("CoefficientStage1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			AddElementFieldMapping("CoefficientStage1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			// Index 6 is the last of seven, matching the count of 7 passed for CoefficientStage.
			AddElementFieldMapping("CoefficientStage1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
		}
	}
}
