/*
 * Registers, for eight entities, how each entity maps to a database table and how each of its
 * fields maps to a column. The mappings go into the store inherited from
 * PersistenceInfoProviderBase, which the LLBLGen Pro runtime reads when it builds SQL and fills
 * entities from rows. Each Init method first declares the table with AddElementMapping, giving the
 * catalog, schema, table name and field count. It then makes one AddElementFieldMapping call per
 * field, each ending in a zero-based field index. Within one method the table call comes before
 * the field calls that refer to it by the same entity name.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	using System;
	using System.Data.Common;
	using System.ComponentModel;
		
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess;
	using SD.LLBLGen.Pro.QuerySpec;
	using SD.LLBLGen.Pro.ORMSupportClasses;

	/// <summary>
	/// Implementation of the <see cref="PersistenceInfoProviderBase"/>. Used by LLBLGen Pro runtime library. 
	/// </summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>Inits IssuedChequeEntity's mappings</summary>
		private void InitIssuedChequeEntityMappings()
		{
			// Declares table IssuedCheques in catalog Zenrerix, schema Default, with 15 fields;
			// that count equals the number of field calls below, whose indices run 0 to 14 in the
			// alphabetical order the fields follow here. Adding a field means raising the count
			// and renumbering: a field named Currency would sort after Comment and take index 5,
			// pushing DarVajh to 6 and VosoolDate to 15, and the count would become 16.
			this.AddElementMapping( "IssuedChequeEntity", "Zenrerix", @"Default", "IssuedCheques", 15, 0);
			// After the field and column names come nullable, database type name, max length,
			// precision, scale, identity flag, identity source, type converter, .NET type and
			// field index. For Integer columns, precision 10 is the digit count of Int32's largest
			// value, 2147483647, and length stays 0 because only string columns use it.
			this.AddElementFieldMapping( "IssuedChequeEntity", "AccountId", "AccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0 );
			// Double columns carry precision 15, the number of significant decimal digits a
			// System.Double holds reliably, so the amount is held as floating point.
			this.AddElementFieldMapping( "IssuedChequeEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "CheckBookId", "CheckBookID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2 );
			// Date values are held as strings of at most 10 characters with no type converter, so
			// this mapping neither parses nor validates them.
			this.AddElementFieldMapping( "IssuedChequeEntity", "ChequeDate", "ChequeDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3 );
			// Long text columns pass 536870911 (2^29 − 1) as length with precision 0, unlike the
			// short VarWChar columns in this method, which cap length at 10, 50 or 255.
			this.AddElementFieldMapping( "IssuedChequeEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 4 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "DarVajh", "DarVajh", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 5 );
			// Id is the only non-nullable column in this table and its only identity: the database
			// generates the value, and the runtime reads it back through @@IDENTITY after an
			// insert. The field is named Id while the column is ID.
			this.AddElementFieldMapping( "IssuedChequeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6 );
			// The insert and update date and person columns recur with the same types in every
			// table of this file except Logs; they are nullable, so the mapping requires none of
			// them.
			this.AddElementFieldMapping( "IssuedChequeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "Number", "Number", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "ReturnBackDate", "ReturnBackDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10 );
			// Ssid maps to column SSID with a 50-character limit; entity code uses the field name,
			// while SQL uses the column name, so their casing may differ.
			this.AddElementFieldMapping( "IssuedChequeEntity", "Ssid", "SSID", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 11 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12 );
			this.AddElementFieldMapping( "IssuedChequeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13 );
			// VosoolDate is last alphabetically and so takes the highest index, 14, one below the
			// field count declared for the table.
			this.AddElementFieldMapping( "IssuedChequeEntity", "VosoolDate", "VosoolDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14 );
		}

		/// <summary>Inits LogEntity's mappings</summary>
		private void InitLogEntityMappings()
		{
			// Logs has 8 fields, indices 0 to 7. Its identity column is named Id in the database,
			// as in the message and charge-formula tables, while IssuedCheques and Notes use ID.
			this.AddElementMapping( "LogEntity", "Zenrerix", @"Default", "Logs", 8, 0);
			// UnsignedTinyInt maps to System.Byte with precision 3, the digit count of 255, so
			// Action values lie between 0 and 255.
			this.AddElementFieldMapping( "LogEntity", "Action", "Action", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 0 );
			this.AddElementFieldMapping( "LogEntity", "ActionDate", "ActionDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1 );
			// ActionTime is a string of at most 8 characters, two shorter than the 10-character
			// date strings.
			this.AddElementFieldMapping( "LogEntity", "ActionTime", "ActionTime", true, "VarWChar", 8, 0, 0, false, "", null, typeof(System.String), 2 );
			this.AddElementFieldMapping( "LogEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3 );
			// Identity column generated by the database and read back through @@IDENTITY; it is
			// the only non-nullable column in this table.
			this.AddElementFieldMapping( "LogEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4 );
			this.AddElementFieldMapping( "LogEntity", "ItemId", "ItemID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5 );
			// Section uses the same byte mapping as Action, so it also holds only 0 to 255.
			this.AddElementFieldMapping( "LogEntity", "Section", "Section", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 6 );
			this.AddElementFieldMapping( "LogEntity", "UserId", "UserID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7 );
		}

		/// <summary>Inits MessageTemplateEntity's mappings</summary>
		private void InitMessageTemplateEntityMappings()
		{
			// MessageTemplate has 9 fields, indices 0 to 8. Here Id sorts first, so it takes index
			// 0, while in IssuedCheques it sits at 6. An index follows the field's position in
			// this list, not a fixed role.
			this.AddElementMapping( "MessageTemplateEntity", "Zenrerix", @"Default", "MessageTemplate", 9, 0);
			this.AddElementFieldMapping( "MessageTemplateEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 0 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2 );
			// MessageText is a long text column with the same 536870911 length as the other long
			// text fields in this file.
			this.AddElementFieldMapping( "MessageTemplateEntity", "MessageText", "MessageText", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "MessageTypeId", "MessageTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4 );
			// PatternCode allows at most 50 characters, the same limit as Ssid in IssuedCheques.
			this.AddElementFieldMapping( "MessageTemplateEntity", "PatternCode", "PatternCode", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 5 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7 );
			this.AddElementFieldMapping( "MessageTemplateEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8 );
		}

		/// <summary>Inits MessageTypeEntity's mappings</summary>
		private void InitMessageTypeEntityMappings()
		{
			// MessageType has 6 fields, indices 0 to 5, with Id as its only non-nullable and
			// identity column.
			this.AddElementMapping( "MessageTypeEntity", "Zenrerix", @"Default", "MessageType", 6, 0);
			this.AddElementFieldMapping( "MessageTypeEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 0 );
			this.AddElementFieldMapping( "MessageTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1 );
			this.AddElementFieldMapping( "MessageTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2 );
			// Title here allows 100 characters, against 255 for the MessageTemplate and Note
			// titles.
			this.AddElementFieldMapping( "MessageTypeEntity", "Title", "Title", true, "VarWChar", 100, 0, 0, false, "", null, typeof(System.String), 3 );
			this.AddElementFieldMapping( "MessageTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4 );
			this.AddElementFieldMapping( "MessageTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5 );
		}

		/// <summary>Inits MonthlyChargeFormulaEntity's mappings</summary>
		private void InitMonthlyChargeFormulaEntityMappings()
		{
			// MonthlyChargeFormula has 32 fields, indices 0 to 31, the most of any table in this
			// file. Apart from Id, GroupId and the audit columns, they split into Boolean switches
			// and Double or Integer amounts.
			this.AddElementMapping( "MonthlyChargeFormulaEntity", "Zenrerix", @"Default", "MonthlyChargeFormula", 32, 0);
			// Every Boolean column in this method is non-nullable and maps to System.Boolean with
			// length 2 and no precision, so an insert needs a value for each switch.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "AddingUnitCodeToMonthlyChargeAmount", "AddingUnitCodeToMonthlyChargeAmount", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0 );
			// ConstantChargeAmount is a nullable Double, so a row can hold the ConstantChargeOn
			// switch with no amount; this mapping does not tie the two fields together.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "ConstantChargeAmount", "ConstantChargeAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "ConstantChargeOn", "ConstantChargeOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 2 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "EmptyUnitsChargeConstantAmount", "EmptyUnitsChargeConstantAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "EmptyUnitsChargeOn", "EmptyUnitsChargeOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "EmptyUnitsChargePerMeterAmount", "EmptyUnitsChargePerMeterAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedAmount", "FloorBasedAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyFloorCoefficient", "FloorBasedAmountMultiplyFloorCoefficient", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyMeter", "FloorBasedAmountMultiplyMeter", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 8 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyNumberOfPeople", "FloorBasedAmountMultiplyNumberOfPeople", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 9 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedAmountPerFloor", "FloorBasedAmountPerFloor", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 10 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "FloorBasedOn", "FloorBasedOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11 );
			// GroupId is a nullable Integer column; this mapping records only its type and
			// nullability and declares no relation for it.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 13 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "MeterBasedAmount", "MeterBasedAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 16 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "MeterBasedCalculateForMinAmount", "MeterBasedCalculateForMinAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 17 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "MeterBasedCalculateForMinOn", "MeterBasedCalculateForMinOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 18 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "MeterBasedOn", "MeterBasedOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "NumberOfPeopleBasedAmount", "NumberOfPeopleBasedAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 20 );
			// This minimum is mapped as Integer and System.Int32, while its counterpart
			// MeterBasedCalculateForMinAmount is a Double.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "NumberOfPeopleBasedCalculateForMinNumber", "NumberOfPeopleBasedCalculateForMinNumber", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 21 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "NumberOfPeopleBasedCalculateForMinOn", "NumberOfPeopleBasedCalculateForMinOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 22 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "NumberOfPeopleBasedOn", "NumberOfPeopleBasedOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 23 );
			// Rounding is a non-nullable switch, while the RoundingAmount that follows is a
			// nullable Double.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "Rounding", "Rounding", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 24 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "RoundingAmount", "RoundingAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 25 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UnitPortionOfCostsBasedOnCurrentMonth", "UnitPortionOfCostsBasedOnCurrentMonth", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 26 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UnitPortionOfCostsBasedOnPastMonth", "UnitPortionOfCostsBasedOnPastMonth", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 27 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UnitPortionOfCostsOn", "UnitPortionOfCostsOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 28 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 29 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 30 );
			// Its index, 31, is one below the count of 32 declared in the table mapping above.
			this.AddElementFieldMapping( "MonthlyChargeFormulaEntity", "UseSpecifiedChargeAmountForUnits", "UseSpecifiedChargeAmountForUnits", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 31 );
		}

		/// <summary>Inits MonthlyChargeFormulaUnitAssetEntity's mappings</summary>
		private void InitMonthlyChargeFormulaUnitAssetEntityMappings()
		{
			// MonthlyChargeFormulaUnitAssets has 9 fields, indices 0 to 8. GroupId and
			// UnitAssetTypeId are plain nullable Integer columns, and this mapping declares no
			// relation for them.
			this.AddElementMapping( "MonthlyChargeFormulaUnitAssetEntity", "Zenrerix", @"Default", "MonthlyChargeFormulaUnitAssets", 9, 0);
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4 );
			// MoreThanToApply is a nullable Double like Amount, so either may be absent on a row.
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "MoreThanToApply", "MoreThanToApply", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "UnitAssetTypeId", "UnitAssetTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7 );
			this.AddElementFieldMapping( "MonthlyChargeFormulaUnitAssetEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8 );
		}

		/// <summary>Inits NoteEntity's mappings</summary>
		private void InitNoteEntityMappings()
		{
			// Notes has 10 fields, indices 0 to 9, and like IssuedCheques names its identity
			// column ID in the database.
			this.AddElementMapping( "NoteEntity", "Zenrerix", @"Default", "Notes", 10, 0);
			this.AddElementFieldMapping( "NoteEntity", "Body", "Body", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 0 );
			this.AddElementFieldMapping( "NoteEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1 );
			this.AddElementFieldMapping( "NoteEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2 );
			this.AddElementFieldMapping( "NoteEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3 );
			this.AddElementFieldMapping( "NoteEntity", "ReminderDate", "ReminderDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4 );
			// SmallInt maps to System.Int16 with precision 5, the digit count of 32767, so
			// ReminderDaysBefore holds values from -32768 to 32767.
			this.AddElementFieldMapping( "NoteEntity", "ReminderDaysBefore", "ReminderDaysBefore", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 5 );
			// ShowInStart is the only non-nullable column in this table apart from the identity
			// Id, so each inserted note needs a value for it.
			this.AddElementFieldMapping( "NoteEntity", "ShowInStart", "ShowInStart", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6 );
			this.AddElementFieldMapping( "NoteEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7 );
			this.AddElementFieldMapping( "NoteEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8 );
			this.AddElementFieldMapping( "NoteEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9 );
		}

		/// <summary>Inits PenaltyDueEntity's mappings</summary>
		private void InitPenaltyDueEntityMappings()
		{
			// PenaltyDues has 9 fields, indices 0 to 8. Unlike the other seven tables here, it has
			// no identity column, so the database generates no key value on insert.
			this.AddElementMapping( "PenaltyDueEntity", "Zenrerix", @"Default", "PenaltyDues", 9, 0);
			this.AddElementFieldMapping( "PenaltyDueEntity", "DuesDate", "DuesDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 0 );
			// DuesId and PenaltyId are the only non-nullable columns in this table, and neither is
			// an identity, so both must be given a value before a row is inserted.
			this.AddElementFieldMapping( "PenaltyDueEntity", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1 );
			this.AddElementFieldMapping( "PenaltyDueEntity", "DuesNotPaidAmount", "DuesNotPaidAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2 );
			this.AddElementFieldMapping( "PenaltyDueEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3 );
			this.AddElementFieldMapping( "PenaltyDueEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4 );
			// PartialPenaltyAmount and DuesNotPaidAmount are nullable Doubles, so a row may leave
			// either empty.
			this.AddElementFieldMapping( "PenaltyDueEntity", "PartialPenaltyAmount", "PartialPenaltyAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5 );
			this.AddElementFieldMapping( "PenaltyDueEntity", "PenaltyId", "PenaltyID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6 );
			this.AddElementFieldMapping( "PenaltyDueEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7 );
			// Index 8 closes the list, one below the count of 9 declared in the PenaltyDues table
			// mapping.
			this.AddElementFieldMapping( "PenaltyDueEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8 );
		}
	}
}
