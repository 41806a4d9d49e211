/*
 * Registers, for nine typed views, how each view's fields map onto the columns of one table in a
 * Microsoft Access database, using the mapping store of the ORM support library's persistence base
 * class. Each private method follows the same two steps in order. First it registers the view
 * under its name, with the catalog, schema, table and number of fields. Then it adds one field
 * mapping per column, giving the field name, the exact column name, the OleDb type name, length,
 * precision, scale, the .NET type values are read into, and a zero-based slot index. Every field
 * here is registered as not nullable and not an identity, with no type converter.
 */
using System;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>
	/// PersistenceInfoproviderCore for the actual low-level persistence functionality w.r.t. Microsoft Access
	/// </summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>
		/// Initializes the mappings for the typed view 'IncomeType1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'IncomeType1TypedView'</summary>
		private void InitIncomeType1TypedViewMappings()
		{
			// The last argument is the field count and has to equal the number of field mappings
			// that follow: here that is 5, with indexes 0 to 4. To add a column, raise this count
			// to 6 and give the new field index 5.
			base.AddElementMapping("IncomeType1TypedView", @"Zenrerix", @"Default", @"IncomeType", 5);
			// After the view name, the arguments are the field name code uses, the source column
			// name, the nullable flag, the OleDb type, the maximum length, precision, scale, the
			// identity flag, the sequence name, the type converter, the .NET type and the slot
			// index. Integer columns carry precision 10 and length 0, while text columns carry a
			// length and precision 0.
			base.AddElementFieldMapping("IncomeType1TypedView", "IncomeId", @"IncomeId", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// IncomeName, IncomeGroup and IncomeTopGroup are text columns of up to 255 characters,
			// read as System.String. Filtering or grouping on them compares strings, not numeric
			// keys.
			base.AddElementFieldMapping("IncomeType1TypedView", "IncomeName", @"IncomeName", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			base.AddElementFieldMapping("IncomeType1TypedView", "IncomeGroup", @"IncomeGroup", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			base.AddElementFieldMapping("IncomeType1TypedView", "IncomeTopGroup", @"IncomeTopGroup", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			// Boolean columns get length 2 and no precision, and are read as System.Boolean. Every
			// Boolean field in this file uses this same pattern.
			base.AddElementFieldMapping("IncomeType1TypedView", "IsSystematic", @"IsSystematic", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 4);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'IssuedCheque1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'IssuedCheque1TypedView'</summary>
		private void InitIssuedCheque1TypedViewMappings()
		{
			// The table is IssuedCheques while the view is named IssuedCheque1TypedView. Code
			// refers to the view name, and this fourth argument names the table the queries run
			// against. The count is 15, so indexes run from 0 to 14.
			base.AddElementMapping("IssuedCheque1TypedView", @"Zenrerix", @"Default", @"IssuedCheques", 15);
			// The field is named Id but the column is written ID. The column string is what goes
			// to the database, and the field name is what code and filters use, so the two can
			// differ in spelling.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "Number", @"Number", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// ChequeDate is a 10-character text column read as a string, not a DateTime, so
			// ordering or range filters on it compare text. The same holds for every date field in
			// this file, including VosoolDate, ReturnBackDate, DuesDate, ReminderDate and
			// ActionDate.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "ChequeDate", @"ChequeDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			// Amount is a Double with precision 15, read as System.Double, so arithmetic on it
			// follows floating-point rules. The same applies to every Double field in this file.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "VosoolDate", @"VosoolDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "ReturnBackDate", @"ReturnBackDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "AccountId", @"AccountID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			// Comment is a long-text column whose maximum length is far above the 255 of the
			// ordinary text columns. It still maps to System.String, so callers see the same type
			// either way.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "Comment", @"Comment", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			// Ssid is limited to 50 characters, narrower than the other text fields of this view.
			// The field keeps the spelling Ssid while the column is SSID.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "Ssid", @"SSID", false, "VarWChar", 50, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "DarVajh", @"DarVajh", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 9);
			// CheckBookId is a plain Integer field. This mapping sets up no link between it and
			// any other view.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "CheckBookId", @"CheckBookID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 10);
			// The InsertDate, InsertPersonId, UpdateDate and UpdatePersonId fields close every
			// view in this file except IncomeType1TypedView and Log1TypedView. In each case the
			// dates are 10-character text and the person ids are Integer.
			base.AddElementFieldMapping("IssuedCheque1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 11);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 12);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 13);
			base.AddElementFieldMapping("IssuedCheque1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 14);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'Log1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'Log1TypedView'</summary>
		private void InitLog1TypedViewMappings()
		{
			// Each view maps to a table in the "Default" schema of the "Zenrerix" catalog. Renaming
			// a table in the database requires changing only this fourth argument, as long as the
			// column names stay the same.
			base.AddElementMapping("Log1TypedView", @"Zenrerix", @"Default", @"Logs", 8);
			// The eight field mappings here use indexes 0 to 7, matching the count of 8 given to
			// the element mapping above. A gap or repeat in these indexes would leave a slot unset
			// or overwritten.
			base.AddElementFieldMapping("Log1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("Log1TypedView", "ItemId", @"ItemID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// Section and Action are UnsignedTinyInt columns with precision 3, read as
			// System.Byte, so only values from 0 to 255 fit. Their meaning is not defined in this
			// mapping.
			base.AddElementFieldMapping("Log1TypedView", "Section", @"Section", false, "UnsignedTinyInt", 0, 3, 0, false, string.Empty, null, typeof(System.Byte), 2);
			base.AddElementFieldMapping("Log1TypedView", "Action", @"Action", false, "UnsignedTinyInt", 0, 3, 0, false, string.Empty, null, typeof(System.Byte), 3);
			// ActionDate is 10-character text, and ActionTime just below is 8-character text. Both
			// are strings, so the date and time of a log entry live in separate fields, and
			// putting entries in full time order needs both.
			base.AddElementFieldMapping("Log1TypedView", "ActionDate", @"ActionDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			base.AddElementFieldMapping("Log1TypedView", "ActionTime", @"ActionTime", false, "VarWChar", 8, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			base.AddElementFieldMapping("Log1TypedView", "UserId", @"UserID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			// Description is the long-text column of the log, with the same maximum length as the
			// other long-text fields in this file.
			base.AddElementFieldMapping("Log1TypedView", "Description", @"Description", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 7);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'MessageTemplate1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'MessageTemplate1TypedView'</summary>
		private void InitMessageTemplate1TypedViewMappings()
		{
			// MessageTemplate1TypedView has 9 fields, and its indexes run from 0 to 8, in line
			// with the count given here.
			base.AddElementMapping("MessageTemplate1TypedView", @"Zenrerix", @"Default", @"MessageTemplate", 9);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "Title", @"Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// MessageText is long text, while Title above is limited to 255 characters. Both are
			// read as strings.
			base.AddElementFieldMapping("MessageTemplate1TypedView", "MessageText", @"MessageText", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			// MessageTypeId has the same Integer type as the Id of MessageType1TypedView below. No
			// link between the two views is set up in this mapping.
			base.AddElementFieldMapping("MessageTemplate1TypedView", "MessageTypeId", @"MessageTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			// PatternCode is text of up to 50 characters, not a number, so values are matched as
			// strings.
			base.AddElementFieldMapping("MessageTemplate1TypedView", "PatternCode", @"PatternCode", false, "VarWChar", 50, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			base.AddElementFieldMapping("MessageTemplate1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'MessageType1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'MessageType1TypedView'</summary>
		private void InitMessageType1TypedViewMappings()
		{
			// MessageType1TypedView has 6 fields, indexes 0 to 5. Four of them are the audit
			// fields that follow Title.
			base.AddElementMapping("MessageType1TypedView", @"Zenrerix", @"Default", @"MessageType", 6);
			base.AddElementFieldMapping("MessageType1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			// Title here is limited to 100 characters, unlike the 255-character Title of
			// MessageTemplate1TypedView and Note1TypedView.
			base.AddElementFieldMapping("MessageType1TypedView", "Title", @"Title", false, "VarWChar", 100, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			base.AddElementFieldMapping("MessageType1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			base.AddElementFieldMapping("MessageType1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("MessageType1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			base.AddElementFieldMapping("MessageType1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 5);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'MonthlyChargeFormula1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'MonthlyChargeFormula1TypedView'</summary>
		private void InitMonthlyChargeFormula1TypedViewMappings()
		{
			// With 32 fields, indexes 0 to 31, this is the largest view in the file. Inserting a
			// field in the middle means renumbering every later index and raising this count, so
			// the sequence stays unbroken.
			base.AddElementMapping("MonthlyChargeFormula1TypedView", @"Zenrerix", @"Default", @"MonthlyChargeFormula", 32);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "GroupId", @"GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// Most settings in this view come as a Boolean "On" flag followed by a Double amount,
			// such as ConstantChargeOn at index 2 and ConstantChargeAmount at index 3. The mapping
			// stores the two independently, so nothing here ties an amount to its flag.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "ConstantChargeOn", @"ConstantChargeOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 2);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "ConstantChargeAmount", @"ConstantChargeAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 3);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "MeterBasedOn", @"MeterBasedOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 4);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "MeterBasedAmount", @"MeterBasedAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 5);
			// MeterBasedCalculateForMinOn and MeterBasedCalculateForMinAmount repeat the
			// flag-then-Double pattern at indexes 6 and 7.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "MeterBasedCalculateForMinOn", @"MeterBasedCalculateForMinOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 6);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "MeterBasedCalculateForMinAmount", @"MeterBasedCalculateForMinAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 7);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedOn", @"FloorBasedOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 8);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedAmount", @"FloorBasedAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 9);
			// FloorBasedAmountPerFloor and the three FloorBasedAmountMultiply fields after it are
			// Booleans despite "Amount" in their names. They hold flags, and the only floor-based
			// number is FloorBasedAmount at index 9.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedAmountPerFloor", @"FloorBasedAmountPerFloor", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 10);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyFloorCoefficient", @"FloorBasedAmountMultiplyFloorCoefficient", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 11);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyNumberOfPeople", @"FloorBasedAmountMultiplyNumberOfPeople", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 12);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyMeter", @"FloorBasedAmountMultiplyMeter", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 13);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedOn", @"NumberOfPeopleBasedOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 14);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedAmount", @"NumberOfPeopleBasedAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 15);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedCalculateForMinOn", @"NumberOfPeopleBasedCalculateForMinOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 16);
			// NumberOfPeopleBasedCalculateForMinNumber is an Integer, while the matching
			// meter-based field at index 7 is a Double. Code reading the two gets different .NET
			// types.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedCalculateForMinNumber", @"NumberOfPeopleBasedCalculateForMinNumber", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 17);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsOn", @"UnitPortionOfCostsOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 18);
			// UnitPortionOfCostsBasedOnCurrentMonth and UnitPortionOfCostsBasedOnPastMonth are two
			// separate Booleans. The mapping does not stop both from being true.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsBasedOnCurrentMonth", @"UnitPortionOfCostsBasedOnCurrentMonth", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 19);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsBasedOnPastMonth", @"UnitPortionOfCostsBasedOnPastMonth", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 20);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "EmptyUnitsChargeOn", @"EmptyUnitsChargeOn", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 21);
			// EmptyUnitsChargeConstantAmount and EmptyUnitsChargePerMeterAmount are two Doubles
			// that follow the single EmptyUnitsChargeOn flag at index 21.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "EmptyUnitsChargeConstantAmount", @"EmptyUnitsChargeConstantAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 22);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "EmptyUnitsChargePerMeterAmount", @"EmptyUnitsChargePerMeterAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 23);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UseSpecifiedChargeAmountForUnits", @"UseSpecifiedChargeAmountForUnits", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 24);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "AddingUnitCodeToMonthlyChargeAmount", @"AddingUnitCodeToMonthlyChargeAmount", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 25);
			// Rounding is a Boolean flag, and RoundingAmount at index 27 holds its Double value.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "Rounding", @"Rounding", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 26);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "RoundingAmount", @"RoundingAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 27);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 28);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 29);
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 30);
			// The last index is 31, one less than the count of 32 registered at the top of this
			// method.
			base.AddElementFieldMapping("MonthlyChargeFormula1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 31);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'MonthlyChargeFormulaUnitAsset1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'MonthlyChargeFormulaUnitAsset1TypedView'</summary>
		private void InitMonthlyChargeFormulaUnitAsset1TypedViewMappings()
		{
			// This view maps to the MonthlyChargeFormulaUnitAssets table with 9 fields, indexes 0
			// to 8.
			base.AddElementMapping("MonthlyChargeFormulaUnitAsset1TypedView", @"Zenrerix", @"Default", @"MonthlyChargeFormulaUnitAssets", 9);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 1);
			// GroupId is read from a column named GroupID, as in MonthlyChargeFormula1TypedView,
			// and both are Integer. The mapping does not relate the two views.
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "GroupId", @"GroupID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 2);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "UnitAssetTypeId", @"UnitAssetTypeID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 3);
			// MoreThanToApply is a Double, not an Integer, so it can hold fractional values.
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "MoreThanToApply", @"MoreThanToApply", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 4);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			base.AddElementFieldMapping("MonthlyChargeFormulaUnitAsset1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'Note1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'Note1TypedView'</summary>
		private void InitNote1TypedViewMappings()
		{
			// Notes has 10 fields, indexes 0 to 9. The key column is written ID, while the field
			// is Id.
			base.AddElementMapping("Note1TypedView", @"Zenrerix", @"Default", @"Notes", 10);
			base.AddElementFieldMapping("Note1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("Note1TypedView", "Title", @"Title", false, "VarWChar", 255, 0, 0, false, string.Empty, null, typeof(System.String), 1);
			// Body is long text, and Title above is limited to 255 characters.
			base.AddElementFieldMapping("Note1TypedView", "Body", @"Body", false, "LongVarWChar", 536870911, 0, 0, false, string.Empty, null, typeof(System.String), 2);
			base.AddElementFieldMapping("Note1TypedView", "ShowInStart", @"ShowInStart", false, "Boolean", 2, 0, 0, false, string.Empty, null, typeof(System.Boolean), 3);
			// ReminderDate is 10-character text like the other dates, so it is compared as a
			// string.
			base.AddElementFieldMapping("Note1TypedView", "ReminderDate", @"ReminderDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 4);
			// ReminderDaysBefore is the only SmallInt column in this file, with precision 5. It is
			// read as System.Int16, so it holds values from -32768 to 32767.
			base.AddElementFieldMapping("Note1TypedView", "ReminderDaysBefore", @"ReminderDaysBefore", false, "SmallInt", 0, 5, 0, false, string.Empty, null, typeof(System.Int16), 5);
			base.AddElementFieldMapping("Note1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 6);
			base.AddElementFieldMapping("Note1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("Note1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 8);
			base.AddElementFieldMapping("Note1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 9);
		}
		
		/// <summary>
		/// Initializes the mappings for the typed view 'PenaltyDue1TypedView'.
		/// </summary>
		/// <summary>Initializes the mappings of the typed view with name: 'PenaltyDue1TypedView'</summary>
		private void InitPenaltyDue1TypedViewMappings()
		{
			// PenaltyDues has 9 fields, indexes 0 to 8. Unlike the other views, it has no Id field
			// of its own and starts with DuesId and PenaltyId.
			base.AddElementMapping("PenaltyDue1TypedView", @"Zenrerix", @"Default", @"PenaltyDues", 9);
			// DuesId and PenaltyId are both Integer fields. Any link they express to other rows is
			// not declared in this mapping.
			base.AddElementFieldMapping("PenaltyDue1TypedView", "DuesId", @"DuesID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("PenaltyDue1TypedView", "PenaltyId", @"PenaltyID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 1);
			// DuesNotPaidAmount and PartialPenaltyAmount are Doubles, read as System.Double like
			// the other amount fields.
			base.AddElementFieldMapping("PenaltyDue1TypedView", "DuesNotPaidAmount", @"DuesNotPaidAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 2);
			// DuesDate is 10-character text read as a string, like the audit dates that follow.
			base.AddElementFieldMapping("PenaltyDue1TypedView", "DuesDate", @"DuesDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 3);
			base.AddElementFieldMapping("PenaltyDue1TypedView", "PartialPenaltyAmount", @"PartialPenaltyAmount", false, "Double", 0, 15, 0, false, string.Empty, null, typeof(System.Double), 4);
			base.AddElementFieldMapping("PenaltyDue1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 5);
			base.AddElementFieldMapping("PenaltyDue1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("PenaltyDue1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, string.Empty, null, typeof(System.String), 7);
			// The final index is 8, one less than the count of 9 registered at the start of this
			// method.
			base.AddElementFieldMapping("PenaltyDue1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, string.Empty, null, typeof(System.Int32), 8);
		}
	}
}
