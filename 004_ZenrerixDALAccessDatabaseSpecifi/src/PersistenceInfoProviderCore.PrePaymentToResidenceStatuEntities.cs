/*
 * Registers, with the LLBLGen Pro persistence layer, how ten entities map to database tables and
 * how each entity field maps to a column. Each Init…Mappings method first calls AddElementMapping
 * with the entity name, catalog, schema, table name and a field count, then calls
 * AddElementFieldMapping once per field, so the element is named before its fields are attached. A
 * field mapping gives the entity field name, the column name, whether the column accepts null, an
 * OleDb-style type name, maximum length, precision, scale, an identity flag, the expression used
 * to read back an identity value, no type converter, the .NET type and the field's index. The
 * methods share no state apart from what the base class collects from these calls. None of them
 * reads another's results.
 */
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{

	/// <summary>Singleton implementation of the PersistenceInfoProvider.</summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{

		/// <summary>Inits PrePaymentEntity's mappings</summary>
		private void InitPrePaymentEntityMappings()
		{
			// The count of 11 equals the number of AddElementFieldMapping calls below, whose
			// indexes run 0 to 10. Adding or removing a column means changing this count and
			// renumbering the indexes together, keeping them consecutive from 0.
			this.AddElementMapping("PrePaymentEntity", @"Zenrerix", @"Default", "PrePayment", 11, 0);
			// Double and Integer columns carry a precision (15 and 10) and no length, while text
			// columns carry a maximum length and precision 0. Length and precision are never both
			// set in this file, and scale is 0 throughout.
			this.AddElementFieldMapping("PrePaymentEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("PrePaymentEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("PrePaymentEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PrePaymentEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// The key field is the only non-nullable field of this entity and the only identity.
			// The true flag plus "@@IDENTITY" marks the value as generated by the database on
			// insert and read back with that expression, so a new row's Id comes from the database
			// rather than from the entity.
			this.AddElementFieldMapping("PrePaymentEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			// Date-like fields such as InsertDate and PaymentDate are mapped as VarWChar of length
			// 10 to System.String, so the database holds them as text. Any date parsing or
			// formatting happens in code that uses these strings, not in the mapping.
			this.AddElementFieldMapping("PrePaymentEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PrePaymentEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("PrePaymentEntity", "PaymentDate", "PaymentDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("PrePaymentEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("PrePaymentEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			// The InsertDate, InsertPersonId, UpdateDate and UpdatePersonId fields recur with
			// identical types in every entity here except ResidenceStatus. All four are nullable,
			// so a row can be stored without them.
			this.AddElementFieldMapping("PrePaymentEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}

		/// <summary>Inits ProjectEntity's mappings</summary>
		private void InitProjectEntityMappings()
		{
			// Follows the same pattern as the PrePayment mapping, against the Projects table, with
			// 11 fields and indexes 0 to 10.
			this.AddElementMapping("ProjectEntity", @"Zenrerix", @"Default", "Projects", 11, 0);
			this.AddElementFieldMapping("ProjectEntity", "Budget", "Budget", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("ProjectEntity", "ConfirmedDate", "ConfirmedDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			// Description here is LongVarWChar with a maximum length of 536870911 rather than the
			// 255 used for most text columns, so this text is not bounded at 255 characters.
			this.AddElementFieldMapping("ProjectEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("ProjectEntity", "EndDate", "EndDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			// The column name is "Id" in this table, unlike the "ID" used by most others. The
			// column name string is what the persistence layer uses for the table column, so it
			// has to be kept exactly as given.
			this.AddElementFieldMapping("ProjectEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ProjectEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ProjectEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("ProjectEntity", "ProjectName", "ProjectName", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("ProjectEntity", "StartDate", "StartDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("ProjectEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("ProjectEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}

		/// <summary>Inits ReceivedChequeEntity's mappings</summary>
		private void InitReceivedChequeEntityMappings()
		{
			// ReceivedCheques has 15 fields, and the AddElementFieldMapping calls below use
			// indexes 0 to 14 to match this count.
			this.AddElementMapping("ReceivedChequeEntity", @"Zenrerix", @"Default", "ReceivedCheques", 15, 0);
			this.AddElementFieldMapping("ReceivedChequeEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("ReceivedChequeEntity", "Bank", "Bank", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("ReceivedChequeEntity", "Branch", "Branch", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("ReceivedChequeEntity", "ChequeDate", "ChequeDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("ReceivedChequeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			// IncId_ and RecId_ end in an underscore in both field and column name. Mappings are
			// keyed by the field name string, so these names are used exactly as they stand.
			this.AddElementFieldMapping("ReceivedChequeEntity", "IncId_", "IncID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("ReceivedChequeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("ReceivedChequeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// Number is text of up to 255 characters, not an integer, so leading zeros or
			// non-digit characters in it are kept as written.
			this.AddElementFieldMapping("ReceivedChequeEntity", "Number", "Number", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("ReceivedChequeEntity", "Owner", "Owner", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("ReceivedChequeEntity", "RecAmountDate", "RecAmountDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("ReceivedChequeEntity", "RecId_", "RecID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("ReceivedChequeEntity", "ReturnBackDate", "ReturnBackDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("ReceivedChequeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("ReceivedChequeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary>Inits ReceivedLoanEntity's mappings</summary>
		private void InitReceivedLoanEntityMappings()
		{
			// ReceivedLoans shares the Amount, CostId, Description, DuesId, PersonId and audit
			// fields of PrePayment with the same types and lengths. It adds LoanDate and
			// ReturnedAmount, for 12 fields in all.
			this.AddElementMapping("ReceivedLoanEntity", @"Zenrerix", @"Default", "ReceivedLoans", 12, 0);
			this.AddElementFieldMapping("ReceivedLoanEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("ReceivedLoanEntity", "CostId", "CostID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("ReceivedLoanEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("ReceivedLoanEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("ReceivedLoanEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ReceivedLoanEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ReceivedLoanEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("ReceivedLoanEntity", "LoanDate", "LoanDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("ReceivedLoanEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// ReturnedAmount is a nullable Double, like Amount above, so a row may store either
			// value as null.
			this.AddElementFieldMapping("ReceivedLoanEntity", "ReturnedAmount", "ReturnedAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 9);
			this.AddElementFieldMapping("ReceivedLoanEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("ReceivedLoanEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}

		/// <summary>Inits RecMoneyEntity's mappings</summary>
		private void InitRecMoneyEntityMappings()
		{
			// RecMoney is the largest mapping here, with 24 fields and indexes 0 to 23. It also
			// has the most non-nullable columns, eight in all.
			this.AddElementMapping("RecMoneyEntity", @"Zenrerix", @"Default", "RecMoney", 24, 0);
			this.AddElementFieldMapping("RecMoneyEntity", "AccountId", "AccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// This Amount is recorded as not nullable, unlike every other Amount in this file, so
			// the column rejects null. The same holds for FkUnitId_, GroupId_, Id, IsCancel,
			// PayerId, RecDate and ResidNo below.
			this.AddElementFieldMapping("RecMoneyEntity", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			this.AddElementFieldMapping("RecMoneyEntity", "ChequeId", "ChequeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("RecMoneyEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("RecMoneyEntity", "ExtraPaid", "ExtraPaid", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			// The field FkUnitId_ maps to the column FK_UnitID_, which is text of at most 30
			// characters, so its value is a string even though the name ends in an id.
			this.AddElementFieldMapping("RecMoneyEntity", "FkUnitId_", "FK_UnitID_", false, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("RecMoneyEntity", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("RecMoneyEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("RecMoneyEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("RecMoneyEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			// IsCancel maps to the column "isCancel", which starts with a lower-case letter. As a
			// non-nullable Boolean, with length 2 and no precision, it holds true or false and
			// never null.
			this.AddElementFieldMapping("RecMoneyEntity", "IsCancel", "isCancel", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 10);
			this.AddElementFieldMapping("RecMoneyEntity", "ManualPaymentId", "ManualPaymentID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("RecMoneyEntity", "NewCredit", "NewCredit", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 12);
			this.AddElementFieldMapping("RecMoneyEntity", "OldCredit", "OldCredit", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 13);
			this.AddElementFieldMapping("RecMoneyEntity", "OnlineOrderId", "OnlineOrderID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			this.AddElementFieldMapping("RecMoneyEntity", "PayerId", "PayerID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15);
			this.AddElementFieldMapping("RecMoneyEntity", "PayKind", "PayKind", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 16);
			this.AddElementFieldMapping("RecMoneyEntity", "RealReceivedDate", "RealReceivedDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 17);
			// RecDate is the only non-nullable date-like text column in this file.
			// RealReceivedDate beside it may be null.
			this.AddElementFieldMapping("RecMoneyEntity", "RecDate", "RecDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 18);
			// ReferenceId is text of up to 255 characters, unlike the Integer id columns around
			// it, so it can hold references that are not numbers.
			this.AddElementFieldMapping("RecMoneyEntity", "ReferenceId", "ReferenceID", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 19);
			this.AddElementFieldMapping("RecMoneyEntity", "RemainingDuesAmount", "RemainingDuesAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 20);
			this.AddElementFieldMapping("RecMoneyEntity", "ResidNo", "ResidNo", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 21);
			this.AddElementFieldMapping("RecMoneyEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 22);
			this.AddElementFieldMapping("RecMoneyEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 23);
		}

		/// <summary>Inits RecMoneyDetailEntity's mappings</summary>
		private void InitRecMoneyDetailEntityMappings()
		{
			// RecMoneyDetails has 14 fields with indexes 0 to 13. Its RecMoneyId is an Integer of
			// the same type and precision as RecMoney's Id.
			this.AddElementMapping("RecMoneyDetailEntity", @"Zenrerix", @"Default", "RecMoneyDetails", 14, 0);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "BehalfOf", "BehalfOf", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "IncomeId_", "IncomeID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// IsCanceled is a non-nullable Boolean like RecMoney's isCancel, but it is spelled
			// differently in both field and column name, so the two cannot be addressed by one
			// shared name.
			this.AddElementFieldMapping("RecMoneyDetailEntity", "IsCanceled", "IsCanceled", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "MonthlyChargeId_", "MonthlyChargeID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "OtherExpenseId_", "OtherExpenseID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// PartialAmount is the only Double in this entity and may be null.
			this.AddElementFieldMapping("RecMoneyDetailEntity", "PartialAmount", "PartialAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 9);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "PayDate", "PayDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "RecMoneyId", "RecMoneyID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("RecMoneyDetailEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
		}

		/// <summary>Inits RecurringCostEntity's mappings</summary>
		private void InitRecurringCostEntityMappings()
		{
			// RecurringCosts has 14 fields with indexes 0 to 13. FromDate and ToDate are
			// 10-character text like the other dates, so any range test done in the database
			// compares them as text.
			this.AddElementMapping("RecurringCostEntity", @"Zenrerix", @"Default", "RecurringCosts", 14, 0);
			this.AddElementFieldMapping("RecurringCostEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("RecurringCostEntity", "BankAccount_", "BankAccount_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// Comment is LongVarWChar, as in RecMoney, and takes the same large maximum length as
			// Project's Description.
			this.AddElementFieldMapping("RecurringCostEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("RecurringCostEntity", "Contractor", "Contractor", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("RecurringCostEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("RecurringCostEntity", "FromDate", "FromDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("RecurringCostEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("RecurringCostEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("RecurringCostEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("RecurringCostEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			this.AddElementFieldMapping("RecurringCostEntity", "ProjectId", "ProjectID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("RecurringCostEntity", "ToDate", "ToDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			this.AddElementFieldMapping("RecurringCostEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("RecurringCostEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
		}

		/// <summary>Inits RecurringDueEntity's mappings</summary>
		private void InitRecurringDueEntityMappings()
		{
			// RecurringDues has 15 fields with indexes 0 to 14. It shares FromDate, ToDate and
			// GroupId with RecurringCosts, with the same types and lengths.
			this.AddElementMapping("RecurringDueEntity", @"Zenrerix", @"Default", "RecurringDues", 15, 0);
			this.AddElementFieldMapping("RecurringDueEntity", "AdditionalTitle", "AdditionalTitle", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("RecurringDueEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			this.AddElementFieldMapping("RecurringDueEntity", "Comments", "Comments", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("RecurringDueEntity", "DuesKindId", "DuesKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("RecurringDueEntity", "FromDate", "FromDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("RecurringDueEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("RecurringDueEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("RecurringDueEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("RecurringDueEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("RecurringDueEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			this.AddElementFieldMapping("RecurringDueEntity", "PersonUnitId", "PersonUnitID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("RecurringDueEntity", "ToDate", "ToDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			// The field UnitIdnew maps to the column UnitIDNew, which is cased differently. The
			// same pair appears in ResidenceRecord, and the field name string must stay as written
			// there too.
			this.AddElementFieldMapping("RecurringDueEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			this.AddElementFieldMapping("RecurringDueEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("RecurringDueEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary>Inits ResidenceRecordEntity's mappings</summary>
		private void InitResidenceRecordEntityMappings()
		{
			// ResidenceRecords has 11 fields with indexes 0 to 10.
			this.AddElementMapping("ResidenceRecordEntity", @"Zenrerix", @"Default", "ResidenceRecords", 11, 0);
			this.AddElementFieldMapping("ResidenceRecordEntity", "ChangeDate", "ChangeDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("ResidenceRecordEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("ResidenceRecordEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("ResidenceRecordEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// PersonCount is UnsignedTinyInt mapped to System.Byte with precision 3, so it holds 0
			// to 255. A larger count cannot be stored in the Byte field.
			this.AddElementFieldMapping("ResidenceRecordEntity", "PersonCount", "PersonCount", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 4);
			this.AddElementFieldMapping("ResidenceRecordEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("ResidenceRecordEntity", "PersonUnitId", "PersonUnitID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// StatusId uses the same UnsignedTinyInt/Byte type as the Id of ResidenceStatus mapped
			// below, so the two values compare without conversion.
			this.AddElementFieldMapping("ResidenceRecordEntity", "StatusId", "StatusID", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 7);
			this.AddElementFieldMapping("ResidenceRecordEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("ResidenceRecordEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("ResidenceRecordEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}

		/// <summary>Inits ResidenceStatuEntity's mappings</summary>
		private void InitResidenceStatuEntityMappings()
		{
			// ResidenceStatus has just two fields, with indexes 0 and 1. The entity name
			// ResidenceStatuEntity is used as it stands and must be spelled identically in all
			// three calls.
			this.AddElementMapping("ResidenceStatuEntity", @"Zenrerix", @"Default", "ResidenceStatus", 2, 0);
			// Unlike every other Id in this file, this key is not an identity and has no
			// "@@IDENTITY" expression. Its value is therefore not generated by the database on
			// insert and must be set on the entity, and as a Byte it is limited to 0 to 255.
			this.AddElementFieldMapping("ResidenceStatuEntity", "Id", "ID", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 0);
			this.AddElementFieldMapping("ResidenceStatuEntity", "Status", "Status", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
		}
    }
}
