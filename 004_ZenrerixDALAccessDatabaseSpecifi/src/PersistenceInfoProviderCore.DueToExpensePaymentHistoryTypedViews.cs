///////////////////////////////////////////////////////////////
// This is generated code. 
//////////////////////////////////////////////////////////////
using System;

using Zenrerix.DALAccess;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using System.ComponentModel;
using ST = SD.LLBLGen.Pro.ORMSupportClasses.SchemaTypes;


namespace Zenrerix.DALAccess.DatabaseSpecific
{
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		#region InitClasses

		/// <summary>Inits Due1TypedView's Type mapping</summary>
		private void InitDue1TypedViewMappings()
		{
			// Registers Due1TypedView against the Dues object in the Zenrerix catalog and Default
			// schema. The final 22 is the field count and matches the 22 field mappings below,
			// indexed 0 through 21. Adding or removing a column means changing this count and
			// keeping the indexes contiguous and in order.
			AddElementMapping("Due1TypedView", @"Zenrerix", @"Default", @"Dues", 22);
			// Each field mapping gives the element name, the field name the view exposes, the
			// source column, the database type name, length, precision and scale, then the .NET
			// type and the field's position. The first string must match the name passed to
			// AddElementMapping exactly, or the field is attached to a different element. The two
			// false arguments mark the column as not nullable and not an identity, and every field
			// in this file passes false for both.
			AddElementFieldMapping("Due1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("Due1TypedView", "AdditionalTitle", "AdditionalTitle", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// DuesDate is a 10-character wide-text column read as System.String, not DateTime. Any
			// date parsing or comparison therefore happens in the code that reads the view.
			// PaidDate, PaymentDeadline, InsertDate and UpdateDate follow the same pattern.
			AddElementFieldMapping("Due1TypedView", "DuesDate", "DuesDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			// Boolean columns are declared with length 2 and no precision, while integer columns
			// carry precision 10 and length 0. These numbers describe the source column and are
			// passed through as given.
			AddElementFieldMapping("Due1TypedView", "Paid", "Paid", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 3);
			// Double columns use precision 15 with length 0 and map to System.Double, so Amount
			// and PaidAmount are binary floating-point values rather than decimals.
			AddElementFieldMapping("Due1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 4);
			AddElementFieldMapping("Due1TypedView", "PaidAmount", "PaidAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 5);
			AddElementFieldMapping("Due1TypedView", "PaidDate", "PaidDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			// The field name and the column name differ here only in letter case (UnitIdnew versus
			// UnitIDNew). Expressions against the view use the field name, while the column name
			// is what the mapping points at in the source object.
			AddElementFieldMapping("Due1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			// PersonId, PersonUnitId, DuesKindId, CostId and GroupId are plain Int32 mappings;
			// nothing in this method declares a relation between views.
			AddElementFieldMapping("Due1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
			AddElementFieldMapping("Due1TypedView", "PersonUnitId", "PersonUnitID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
			AddElementFieldMapping("Due1TypedView", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 10);
			AddElementFieldMapping("Due1TypedView", "Shared", "Shared", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 11);
			AddElementFieldMapping("Due1TypedView", "NoPenalty", "NoPenalty", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 12);
			AddElementFieldMapping("Due1TypedView", "Comments", "Comments", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 13);
			AddElementFieldMapping("Due1TypedView", "DuesKindId", "DuesKindID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 14);
			AddElementFieldMapping("Due1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 15);
			AddElementFieldMapping("Due1TypedView", "PaymentDeadline", "PaymentDeadline", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 16);
			AddElementFieldMapping("Due1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 17);
			AddElementFieldMapping("Due1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 18);
			AddElementFieldMapping("Due1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 19);
			AddElementFieldMapping("Due1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 20);
			// UpdatePersonId takes index 21, one less than the count of 22 given in
			// AddElementMapping. A new column would take index 22, and the count would become 23.
			AddElementFieldMapping("Due1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 21);
		}

		/// <summary>Inits DuesKind1TypedView's Type mapping</summary>
		private void InitDuesKind1TypedViewMappings()
		{
			// DuesKind1TypedView maps to the DuesKind object with 11 fields, indexed 0 through 10.
			// As in every method here, the element mapping is registered before its field
			// mappings, which all refer back to it by the same string.
			AddElementMapping("DuesKind1TypedView", @"Zenrerix", @"Default", @"DuesKind", 11);
			AddElementFieldMapping("DuesKind1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("DuesKind1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// Group and TopGroup are 255-character wide-text columns returned as strings, mapped
			// exactly like Title.
			AddElementFieldMapping("DuesKind1TypedView", "Group", "Group", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("DuesKind1TypedView", "TopGroup", "TopGroup", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			AddElementFieldMapping("DuesKind1TypedView", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 4);
			AddElementFieldMapping("DuesKind1TypedView", "HavePenalty", "HavePenalty", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 5);
			AddElementFieldMapping("DuesKind1TypedView", "DuesTypeId", "DuesTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			AddElementFieldMapping("DuesKind1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			AddElementFieldMapping("DuesKind1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
			AddElementFieldMapping("DuesKind1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 9);
			// InsertDate, InsertPersonId, UpdateDate and UpdatePersonId occupy the last four
			// indexes of every mapping in this file except DuesPenaltyProfileStatu1TypedView,
			// which has none of them.
			AddElementFieldMapping("DuesKind1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 10);
		}

		/// <summary>Inits DuesPenaltyProfileStatu1TypedView's Type mapping</summary>
		private void InitDuesPenaltyProfileStatu1TypedViewMappings()
		{
			// The element name DuesPenaltyProfileStatu1TypedView and the source object name
			// DuesPenaltyProfileStatus are independent strings and are kept as written. The count
			// of 5 covers indexes 0 through 4.
			AddElementMapping("DuesPenaltyProfileStatu1TypedView", @"Zenrerix", @"Default", @"DuesPenaltyProfileStatus", 5);
			// Here the Id field reads from a column named ID, whereas Due1TypedView and
			// DuesKind1TypedView read from a column named Id. Each mapping keeps the column
			// spelling of its own source object, so lines should not be copied between methods
			// without checking that spelling.
			AddElementFieldMapping("DuesPenaltyProfileStatu1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("DuesPenaltyProfileStatu1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			AddElementFieldMapping("DuesPenaltyProfileStatu1TypedView", "PenaltyProfileId", "PenaltyProfileID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			// LastPenaltyDate follows the same 10-character text convention as the other
			// date-named columns, so it is a String in the typed view.
			AddElementFieldMapping("DuesPenaltyProfileStatu1TypedView", "LastPenaltyDate", "LastPenaltyDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			// NumberOfOccurrence is an Int32 with precision 10, the same shape as the Id columns.
			AddElementFieldMapping("DuesPenaltyProfileStatu1TypedView", "NumberOfOccurrence", "NumberOfOccurrence", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
		}

		/// <summary>Inits DuesType1TypedView's Type mapping</summary>
		private void InitDuesType1TypedViewMappings()
		{
			// DuesType1TypedView is a small mapping with a count of 6: Id, Title and the four
			// insert/update fields.
			AddElementMapping("DuesType1TypedView", @"Zenrerix", @"Default", @"DuesType", 6);
			AddElementFieldMapping("DuesType1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Title is 255-character wide text, the same length used for the titles of the other
			// views in this file.
			AddElementFieldMapping("DuesType1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			AddElementFieldMapping("DuesType1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("DuesType1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			AddElementFieldMapping("DuesType1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			AddElementFieldMapping("DuesType1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
		}

		/// <summary>Inits EncouragementProfile1TypedView's Type mapping</summary>
		private void InitEncouragementProfile1TypedViewMappings()
		{
			// EncouragementProfile1TypedView is the largest mapping, with 35 fields at indexes 0
			// through 34. Many of its columns come in groups where Boolean fields ending in On sit
			// next to Double fields with the same stem.
			AddElementMapping("EncouragementProfile1TypedView", @"Zenrerix", @"Default", @"EncouragementProfile", 35);
			AddElementFieldMapping("EncouragementProfile1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("EncouragementProfile1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// PaidOnline, PaidOnlineAmountOn and PaidOnlinePercentOn are Booleans, while
			// PaidOnlineAmount and PaidOnlinePercent are Doubles. Each is mapped as a separate
			// column, and nothing here ties a flag to its value.
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidOnline", "PaidOnline", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 2);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidOnlineAmountOn", "PaidOnlineAmountOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 3);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidOnlineAmount", "PaidOnlineAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 4);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidOnlinePercentOn", "PaidOnlinePercentOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 5);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidOnlinePercent", "PaidOnlinePercent", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 6);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDate", "PaidToDate", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 7);
			// PaidToDateDay is a SmallInt with precision 5 mapped to System.Int16, the type also
			// used for GoodDeallerMonths and GoodDeallerToDay. A value above 32767 does not fit
			// that .NET type.
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDateDay", "PaidToDateDay", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 8);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDateAmountOn", "PaidToDateAmountOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 9);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDateAmount", "PaidToDateAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 10);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDatePercentOn", "PaidToDatePercentOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 11);
			AddElementFieldMapping("EncouragementProfile1TypedView", "PaidToDatePercent", "PaidToDatePercent", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 12);
			AddElementFieldMapping("EncouragementProfile1TypedView", "EnoughCreditOn", "EnoughCreditOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 13);
			AddElementFieldMapping("EncouragementProfile1TypedView", "EnoughCreditAmountOn", "EnoughCreditAmountOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 14);
			AddElementFieldMapping("EncouragementProfile1TypedView", "EnoughCreditAmount", "EnoughCreditAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 15);
			AddElementFieldMapping("EncouragementProfile1TypedView", "EnoughCreditPercentOn", "EnoughCreditPercentOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 16);
			AddElementFieldMapping("EncouragementProfile1TypedView", "EnoughCreditPercent", "EnoughCreditPercent", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 17);
			// GoodDealler has the same spelling in the field name and the column name. The strings
			// here must stay identical to the names in the source object and to the field name
			// other code uses, so the spelling is kept as it is.
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDealler", "GoodDealler", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 18);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerMonths", "GoodDeallerMonths", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 19);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerToDay", "GoodDeallerToDay", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 20);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerAmountOn", "GoodDeallerAmountOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 21);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerAmount", "GoodDeallerAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 22);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerPercentOn", "GoodDeallerPercentOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 23);
			AddElementFieldMapping("EncouragementProfile1TypedView", "GoodDeallerPercent", "GoodDeallerPercent", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 24);
			// Description sits among the numeric fields at index 25 rather than next to Title.
			// Field indexes follow the order of these calls, not the type of the column.
			AddElementFieldMapping("EncouragementProfile1TypedView", "Description", "Description", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 25);
			AddElementFieldMapping("EncouragementProfile1TypedView", "MaxAmountOn", "MaxAmountOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 26);
			// MaxAmount and MaxPercent follow the same pattern of an On flag paired with a Double
			// as the groups above them.
			AddElementFieldMapping("EncouragementProfile1TypedView", "MaxAmount", "MaxAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 27);
			AddElementFieldMapping("EncouragementProfile1TypedView", "MaxPercentOn", "MaxPercentOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 28);
			AddElementFieldMapping("EncouragementProfile1TypedView", "MaxPercent", "MaxPercent", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 29);
			// OnlyForWithoutDebtPerson is a standalone Boolean at index 30, with no paired amount
			// or percentage field.
			AddElementFieldMapping("EncouragementProfile1TypedView", "OnlyForWithoutDebtPerson", "OnlyForWithoutDebtPerson", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 30);
			AddElementFieldMapping("EncouragementProfile1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 31);
			AddElementFieldMapping("EncouragementProfile1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 32);
			AddElementFieldMapping("EncouragementProfile1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 33);
			// UpdatePersonId closes the 35-field list at index 34, matching the count passed to
			// AddElementMapping.
			AddElementFieldMapping("EncouragementProfile1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 34);
		}

		/// <summary>Inits EncouragementProfileForDuesTypeAndKindInGroup1TypedView's Type mapping</summary>
		private void InitEncouragementProfileForDuesTypeAndKindInGroup1TypedViewMappings()
		{
			// The element name lacks the final s of the source object
			// EncouragementProfileForDuesTypeAndKindInGroups. The count of 10 covers indexes 0
			// through 9.
			AddElementMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", @"Zenrerix", @"Default", @"EncouragementProfileForDuesTypeAndKindInGroups", 10);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Active is a Boolean with the same length-2 convention as the other Boolean columns.
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "Active", "Active", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 1);
			// EncouragementProfileId, DuesTypeId, DuesKindId and GroupId are four Int32 columns.
			// Their column names end in ID while their field names end in Id.
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "EncouragementProfileId", "EncouragementProfileID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "DuesTypeId", "DuesTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "DuesKindId", "DuesKindID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 4);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			AddElementFieldMapping("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
		}

		/// <summary>Inits ExpensePaymentHistory1TypedView's Type mapping</summary>
		private void InitExpensePaymentHistory1TypedViewMappings()
		{
			// ExpensePaymentHistory1TypedView maps 17 fields, indexes 0 through 16, from the
			// ExpensePaymentHistory object.
			AddElementMapping("ExpensePaymentHistory1TypedView", @"Zenrerix", @"Default", @"ExpensePaymentHistory", 17);
			// As in DuesPenaltyProfileStatu1TypedView, this view's Id reads from a column spelled
			// ID.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// PayDate is 10-character wide text returned as a String, so no date conversion
			// happens at this level.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "PayDate", "PayDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			// PayKind is a 50-character wide-text column, shorter than the 255-character
			// ReferenceId below it.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "PayKind", "PayKind", false, "VarWChar", 50, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			// ReferenceId is text rather than an integer despite its Id suffix. It maps to
			// System.String and cannot be compared with the Int32 Id fields without conversion.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "ReferenceId", "ReferenceID", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			// Comment is the only LongVarWChar column in this file, with a declared length far
			// beyond the 255 used elsewhere; it still maps to System.String.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "Comment", "Comment", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			// ChequeId, AccountId, RecMoneyId, AccountTransferId and TopId are separate Int32
			// columns. The mapping does not say which of them is filled for a given row.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "ChequeId", "ChequeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "AccountId", "AccountID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "RecMoneyId", "RecMoneyID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "AccountTransferId", "AccountTransferID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 10);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "TopId", "TopID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 11);
			// ToCredit is a Boolean at index 12, between the integer reference columns and the
			// insert/update fields.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "ToCredit", "ToCredit", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 12);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 13);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 14);
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 15);
			// UpdatePersonId is index 16, the last of the 17 declared in AddElementMapping. The
			// count and the positions are given separately, and nothing in this method checks them
			// against each other, so they have to be kept in step by hand.
			AddElementFieldMapping("ExpensePaymentHistory1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 16);
		}
		#endregion
	}
}
