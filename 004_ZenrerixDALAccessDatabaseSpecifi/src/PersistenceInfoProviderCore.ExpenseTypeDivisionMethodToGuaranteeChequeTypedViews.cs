/*
 * Registers with the LLBLGen Pro persistence base class how eight read-only row shapes map onto
 * tables of the Access database, under catalog Zenrerix and schema Default. Each private method
 * first declares one element with its catalog, schema, target name and field count, then adds one
 * field mapping per column in index order. Each field mapping gives the column's name, database
 * type, length, precision and scale, and the .NET type its values are read as. The element name
 * string ties these calls together, so it must be spelled the same way in every call of a method.
 * The field count given first must equal the number of field mappings that follow, and each method
 * must run before the runtime looks up that element.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific {
	using System;
	using System.ComponentModel;
	using SD.LLBLGen.Pro.ORMSupportClasses;

	/// <summary>
	/// Provides persistence information for entities of the Access database.
	/// </summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase {
		/// <summary> InitExpenseTypeDivisionMethod1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitExpenseTypeDivisionMethod1TypedViewMappings() {
			// Declares the element with 29 fields. The 29 matches the field mappings below,
			// indexed 0 through 28, so adding or removing a column means changing this count and
			// keeping the indexes contiguous from zero.
			base.AddElementMapping("ExpenseTypeDivisionMethod1TypedView", @"Zenrerix", @"Default", "ExpenseTypeDivisionMethod", 29);
			// Arguments in order are element name, field name, source column name, nullable flag,
			// Access type name, max length, precision, scale, identity flag, sequence name, type
			// converter, .NET type and field index. Every mapping in this file passes false,
			// false, an empty sequence name and a null converter, so values are read straight into
			// the listed .NET type.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// The field name GroupId differs from the column GroupID only in case. The column
			// string is the one used against the database, so it has to match the source column
			// exactly, while the field name is what code refers to.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// UnsignedTinyInt columns carry precision 3 and are read as System.Byte, so every
			// value lies between 0 and 255.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForAllUnit", "ByUnitCountForAllUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 2);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForAllUnit", "ByMetrazhForAllUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 3);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonForAllUnit", "ByPersonForAllUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 4);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByStageForAllUnit", "ByStageForAllUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 5);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForAllUnit", "ByPersonStageForAllUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 6);
			// Indexes 7 to 11 repeat the five By... columns of indexes 2 to 6 with the
			// NonemptyUnit suffix, and indexes 12 to 16 repeat them with the SpecifiedUnits
			// suffix. All three groups use the same byte shape.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForNonemptyUnit", "ByUnitCountForNonemptyUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 7);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForNonemptyUnit", "ByMetrazhForNonemptyUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 8);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonForNonemptyUnit", "ByPersonForNonemptyUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 9);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByStageForNonemptyUnit", "ByStageForNonemptyUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 10);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForNonemptyUnit", "ByPersonStageForNonemptyUnit", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 11);
			// The last number is the field's position in the element, not the column's position in
			// the table. Two mappings sharing an index, or a gap in the sequence, would break the
			// match with the count of 29.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForSpecifiedUnits", "ByUnitCountForSpecifiedUnits", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 12);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForSpecifiedUnits", "ByMetrazhForSpecifiedUnits", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 13);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonForSpecifiedUnits", "ByPersonForSpecifiedUnits", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 14);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByStageForSpecifiedUnits", "ByStageForSpecifiedUnits", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 15);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForSpecifiedUnits", "ByPersonStageForSpecifiedUnits", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 16);
			// Boolean columns pass a max length of 2 with zero precision, unlike the numeric
			// columns, which pass length 0 and a precision. They are read as System.Boolean.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnit", "CalcForEmptyUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 17);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForNonEmptyUnit", "CalcForNonEmptyUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 18);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForSomeUnit", "CalcForSomeUnit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19);
			// The Percent columns are plain Integer with precision 10, read as Int32, so nothing
			// in the mapping limits them to a 0 to 100 range.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnitPercent", "CalcForEmptyUnitPercent", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 20);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForNonEmptyUnitPercent", "CalcForNonEmptyUnitPercent", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 21);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForSomeUnitPercent", "CalcForSomeUnitPercent", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 22);
			// CalcForEmptyUnitWeight has no matching NonEmpty or Some column, unlike the three
			// Percent columns before it.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnitWeight", "CalcForEmptyUnitWeight", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 23);
			// Dates are stored as ten-character VarWChar text and read as System.String, so the
			// mapping does no date conversion. Any ordering or comparison on them is done on the
			// text.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 24);
			// InsertPersonId and UpdatePersonId are Integer columns that follow the same audit
			// pattern used at the end of every element in this file.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 25);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 26);
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 27);
			// DivideSubscriptionSeparately is the last field, at index 28, which is why the
			// element count above is 29.
			base.AddElementFieldMapping("ExpenseTypeDivisionMethod1TypedView", "DivideSubscriptionSeparately", "DivideSubscriptionSeparately", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 28);
		}

		/// <summary> InitExpenseTypeUnit1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitExpenseTypeUnit1TypedViewMappings() {
			// Declares a five-field element on the ExpenseTypeUnit table, matching the mappings at
			// indexes 0 through 4.
			base.AddElementMapping("ExpenseTypeUnit1TypedView", @"Zenrerix", @"Default", "ExpenseTypeUnit", 5);
			// UnitId_ and its column UnitID_ keep the trailing underscore. It is text up to 255
			// characters, whereas UnitIdnew at index 3 is a separate Integer column.
			base.AddElementFieldMapping("ExpenseTypeUnit1TypedView", "UnitId_", "UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			base.AddElementFieldMapping("ExpenseTypeUnit1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			base.AddElementFieldMapping("ExpenseTypeUnit1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// UnitIdnew maps to the column UnitIDNew, and the capitalization differs in two
			// places.
			base.AddElementFieldMapping("ExpenseTypeUnit1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// The column here is spelled Id, not ID as in most other elements of this file, so
			// column spelling has to be taken per element rather than assumed.
			base.AddElementFieldMapping("ExpenseTypeUnit1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
		}

		/// <summary> InitExpenseUnitPortionBasedOnParameter1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitExpenseUnitPortionBasedOnParameter1TypedViewMappings() {
			// The target ExpenseUnitPortionBasedOnParameters is plural while the element name is
			// singular. The element name is only the lookup key, and the target is the database
			// object that is read.
			base.AddElementMapping("ExpenseUnitPortionBasedOnParameter1TypedView", @"Zenrerix", @"Default", "ExpenseUnitPortionBasedOnParameters", 12);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// Amount is an Access Double with precision 15, read as System.Double, so it holds
			// binary floating-point values. Sums of such amounts can carry small rounding
			// differences.
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// UnitPersonCount is read as a Byte, so a count above 255 cannot be represented by
			// this field.
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "UnitPersonCount", "UnitPersonCount", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 4);
			// DaysNumber is a SmallInt with precision 5, read as Int16, which gives a range of
			// -32768 to 32767.
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "DaysNumber", "DaysNumber", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 5);
			// DuesId and PersonId at indexes 6 and 7 are plain Integer columns.
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// The four audit fields take indexes 8 to 11, which brings the total to the 12
			// declared for this element.
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("ExpenseUnitPortionBasedOnParameter1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary> InitExpenseUnitUsageHistory1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitExpenseUnitUsageHistory1TypedViewMappings() {
			// Declares a 12-field element on ExpenseUnitUsageHistory, covering indexes 0 through
			// 11.
			base.AddElementMapping("ExpenseUnitUsageHistory1TypedView", @"Zenrerix", @"Default", "ExpenseUnitUsageHistory", 12);
			// Unlike the two elements above, this Id maps to the upper-case column ID.
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// UnitId_ is limited to 30 characters here but to 255 in the ExpenseTypeUnit element.
			// A value taken from that element is therefore not guaranteed to fit this column's
			// declared length.
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "UnitId_", "UnitID_", false, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 1);
			// GroupId_ keeps a trailing underscore and maps to GroupID_. It is a separate name
			// from the GroupId used by the other elements.
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// CounterNumber and Usage are both Doubles with precision 15, so fractional readings
			// are kept rather than truncated.
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "CounterNumber", "CounterNumber", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "Usage", "Usage", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6);
			// UnitIdnew sits at index 7 here, after the cost columns, while in ExpenseTypeUnit it
			// is at index 3. Each element numbers its own fields independently.
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("ExpenseUnitUsageHistory1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary> InitExtraTransaction1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitExtraTransaction1TypedViewMappings() {
			// Declares a 12-field element on the ExtraTransaction table.
			base.AddElementMapping("ExtraTransaction1TypedView", @"Zenrerix", @"Default", "ExtraTransaction", 12);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// TransDate is ten-character text, read as a String like the other date columns.
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "TransDate", "TransDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			// Deposits and withdrawals are two separate non-nullable Double columns rather than
			// one signed amount, so both are present on every row read.
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "DepositAmount", "DepositAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "WithdrawAmount", "WithdrawAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "AccountId", "AccountID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// Description uses LongVarWChar with a max length of 536870911. GrantedLoan and Group
			// instead declare Description as VarWChar limited to 255.
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "Description", "Description", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 5);
			// RecMoneyId and CostId are Integer columns at indexes 6 and 7.
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "RecMoneyId", "RecMoneyID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// The audit fields again occupy the last four indexes, 8 to 11.
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("ExtraTransaction1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary> InitGrantedLoan1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitGrantedLoan1TypedViewMappings() {
			// Declares a 12-field element whose target is the GrantedLoans table.
			base.AddElementMapping("GrantedLoan1TypedView", @"Zenrerix", @"Default", "GrantedLoans", 12);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// Amount and ReturnedAmount are both non-nullable Doubles. No remaining-balance field
			// is mapped, so any difference has to be computed from these two values by code that
			// reads the view.
			base.AddElementFieldMapping("GrantedLoan1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "ReturnedAmount", "ReturnedAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			// LoanDate is stored as ten-character text and is read as a String.
			base.AddElementFieldMapping("GrantedLoan1TypedView", "LoanDate", "LoanDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "CostId", "CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// CostId, DuesId and PersonId at indexes 4 to 6 are all Integer columns.
			base.AddElementFieldMapping("GrantedLoan1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// Description is capped at 255 characters in this element.
			base.AddElementFieldMapping("GrantedLoan1TypedView", "Description", "Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			base.AddElementFieldMapping("GrantedLoan1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary> InitGroup1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitGroup1TypedViewMappings() {
			// Declares a 15-field element on the Groups table, covering indexes 0 through 14.
			base.AddElementMapping("Group1TypedView", @"Zenrerix", @"Default", "Groups", 15);
			base.AddElementFieldMapping("Group1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// Name is text up to 255 characters.
			base.AddElementFieldMapping("Group1TypedView", "Name", "Name", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			// CoPerson, CoMetrazh, CoStage and CoUnit at indexes 2 to 5 are all Doubles with
			// precision 15.
			base.AddElementFieldMapping("Group1TypedView", "CoPerson", "CoPerson", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			base.AddElementFieldMapping("Group1TypedView", "CoMetrazh", "CoMetrazh", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
			base.AddElementFieldMapping("Group1TypedView", "CoStage", "CoStage", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			base.AddElementFieldMapping("Group1TypedView", "CoUnit", "CoUnit", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			base.AddElementFieldMapping("Group1TypedView", "Description", "Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6);
			// The three Serialof... columns are VarWChar with length 50, read as Strings, so any
			// leading zeros in them are kept.
			base.AddElementFieldMapping("Group1TypedView", "SerialofWaterCounter", "SerialofWaterCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("Group1TypedView", "SerialofGasCounter", "SerialofGasCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("Group1TypedView", "SerialofElectricCounter", "SerialofElectricCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 9);
			// ParkingCount is four-character text read as a String, not a number. Code that does
			// arithmetic with it must parse it first, and it can hold at most four characters.
			base.AddElementFieldMapping("Group1TypedView", "ParkingCount", "ParkingCount", false, "VarWChar", 4, 0, 0, false, "", null, typeof(System.String), 10);
			// The audit fields occupy indexes 11 to 14, which is why this element declares 15
			// fields.
			base.AddElementFieldMapping("Group1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			base.AddElementFieldMapping("Group1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			base.AddElementFieldMapping("Group1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			base.AddElementFieldMapping("Group1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary> InitGuaranteeCheque1TypedViewMappings initializes the structure which is used by runtime logic to access the persistence information in a 
		/// more abstract way.</summary>
		private void InitGuaranteeCheque1TypedViewMappings() {
			// Declares a 15-field element whose target is the GuaranteeCheques table.
			base.AddElementMapping("GuaranteeCheque1TypedView", @"Zenrerix", @"Default", "GuaranteeCheques", 15);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// Number, Bank, Branch and Owner are text columns of up to 255 characters. Number is a
			// String, so its exact characters are kept as stored.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Number", "Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Bank", "Bank", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Branch", "Branch", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Owner", "Owner", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			// ChequeDate, ReturnDate and ReceivedDate are ten-character text columns at indexes 5,
			// 7 and 8, with Amount placed between them.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "ChequeDate", "ChequeDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			// Amount is a non-nullable Double, the same numeric shape as the other money columns
			// in this file.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "ReturnDate", "ReturnDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "ReceivedDate", "ReceivedDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			// Description uses the long-text type, the same as in ExtraTransaction.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "Description", "Description", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 9);
			// PersonId is an Integer column at index 10.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			// UpdatePersonId is the last field, at index 14, which matches the count of 15
			// declared for this element.
			base.AddElementFieldMapping("GuaranteeCheque1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}
	}
}
