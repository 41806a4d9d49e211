/*
 * Records, through the persistence-info base class, how eight typed views map onto tables in the
 * Zenrerix catalog's Default schema, so the ORM can turn view fields into column references when
 * it builds SQL for the Access database. Each private method handles one view. It first registers
 * the element with its target table and field count, then registers every field in index order
 * with its column name, database type, sizes and .NET type. No method depends on another, but
 * inside each one the element call comes before its field calls. Dates throughout are stored as
 * ten-character text rather than date types.
 */
using System;
using System.Data.Common;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using SD.LLBLGen.Pro.DQE.Access;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
    /// <summary>Actual core implementation of the persistence info provider used by generated code and 3th party code to get low-level mapping / persistence information.</summary>
    internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
    {
        #region Class Member Methods

        /// <summary>Inits PrePayment1TypedView's mappings</summary>
        private void InitPrePayment1TypedViewMappings()
        {
            // Registers the element under the name that the field calls below repeat verbatim. The
            // target is the PrePayment table, and 11 is the field count, which matches the indexes
            // 0 through 10 used below. Adding or removing a field means changing this count too,
            // or the indexes and the declared size disagree.
            base.AddElementMapping("PrePayment1TypedView", @"Zenrerix", @"Default", "PrePayment", 11);
            // Arguments for each field, in order: element name, field name, source column, column
            // nullable flag, database type name, maximum length, precision, scale, identity flag,
            // sequence name, type converter, .NET type and field index. Here Id reads column ID as
            // a 10-digit Integer and exposes it as Int32. False for nullable and identity, an
            // empty sequence name and a null converter recur on every field in this document.
            base.AddElementFieldMapping("PrePayment1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            // Double columns carry precision 15 and length 0, while text columns carry a length
            // and precision 0. Numeric and text sizes go in different slots, so swapping them
            // changes what the mapping reports.
            base.AddElementFieldMapping("PrePayment1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
            // Date columns are mapped as VarWChar of length 10 and surface as String, so callers
            // get the stored text and must parse it themselves; the converter argument is null, so
            // no conversion is applied here.
            base.AddElementFieldMapping("PrePayment1TypedView", "PaymentDate", @"PaymentDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
            base.AddElementFieldMapping("PrePayment1TypedView", "CostId", @"CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
            base.AddElementFieldMapping("PrePayment1TypedView", "DuesId", @"DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
            base.AddElementFieldMapping("PrePayment1TypedView", "PersonId", @"PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
            // Description here is bounded text of 255 characters, unlike Project1TypedView's
            // Description, which uses LongVarWChar.
            base.AddElementFieldMapping("PrePayment1TypedView", "Description", @"Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6);
            // InsertDate, InsertPersonId, UpdateDate and UpdatePersonId appear in every view here
            // with the same types, after the view's own fields in all but RecMoney1TypedView.
            // Their indexes differ per view, so these lines cannot be copied between methods
            // without renumbering.
            base.AddElementFieldMapping("PrePayment1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
            base.AddElementFieldMapping("PrePayment1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("PrePayment1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
            base.AddElementFieldMapping("PrePayment1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
        }

        /// <summary>Inits Project1TypedView's mappings</summary>
        private void InitProject1TypedViewMappings()
        {
            // Project1TypedView targets the Projects table with 11 fields, indexes 0 to 10.
            base.AddElementMapping("Project1TypedView", @"Zenrerix", @"Default", "Projects", 11);
            // Unlike the other views here, the key column is spelled Id rather than ID. The column
            // string is passed as written, separately from the field name, so it must follow the
            // table's own spelling whatever the field is called.
            base.AddElementFieldMapping("Project1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            base.AddElementFieldMapping("Project1TypedView", "ProjectName", @"ProjectName", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
            base.AddElementFieldMapping("Project1TypedView", "ConfirmedDate", @"ConfirmedDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
            base.AddElementFieldMapping("Project1TypedView", "Budget", @"Budget", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
            base.AddElementFieldMapping("Project1TypedView", "StartDate", @"StartDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
            base.AddElementFieldMapping("Project1TypedView", "EndDate", @"EndDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
            // LongVarWChar with length 536870911 is the long-text mapping. The same type and
            // length are used for Comment in RecMoney1TypedView and RecurringCost1TypedView.
            base.AddElementFieldMapping("Project1TypedView", "Description", @"Description", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 6);
            base.AddElementFieldMapping("Project1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
            base.AddElementFieldMapping("Project1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("Project1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
            base.AddElementFieldMapping("Project1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
        }

        /// <summary>Inits ReceivedCheque1TypedView's mappings</summary>
        private void InitReceivedCheque1TypedViewMappings()
        {
            // ReceivedCheque1TypedView targets ReceivedCheques with 15 fields, indexes 0 to 14. It
            // shares the second-largest count here with RecurringDue1TypedView; only
            // RecMoney1TypedView has more.
            base.AddElementMapping("ReceivedCheque1TypedView", @"Zenrerix", @"Default", "ReceivedCheques", 15);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            // The cheque Number is stored as text of up to 255 characters rather than as an
            // integer, so leading zeros or non-digit characters in it are kept as entered.
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Number", @"Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Bank", @"Bank", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Branch", @"Branch", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Owner", @"Owner", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "ChequeDate", @"ChequeDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "RecAmountDate", @"RecAmountDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "ReturnBackDate", @"ReturnBackDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
            // Names ending in an underscore, such as RecId_ and IncId_, keep the underscore in
            // both the field and the column string. Both are passed as given, so they must be
            // written exactly as here.
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "RecId_", @"RecID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "IncId_", @"IncID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
            base.AddElementFieldMapping("ReceivedCheque1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
        }

        /// <summary>Inits ReceivedLoan1TypedView's mappings</summary>
        private void InitReceivedLoan1TypedViewMappings()
        {
            // ReceivedLoan1TypedView targets ReceivedLoans with 12 fields, indexes 0 to 11.
            base.AddElementMapping("ReceivedLoan1TypedView", @"Zenrerix", @"Default", "ReceivedLoans", 12);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
            // Amount and ReturnedAmount are separate Double columns. Nothing in this mapping ties
            // one to the other, so any outstanding balance has to be worked out by code that reads
            // both.
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "ReturnedAmount", @"ReturnedAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "LoanDate", @"LoanDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "CostId", @"CostID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "PersonId", @"PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
            // DuesId sits at index 6 after PersonId here, whereas PrePayment1TypedView puts DuesId
            // before PersonId. Indexes follow each view's own column order, not a layout shared
            // across views.
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "DuesId", @"DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "Description", @"Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
            base.AddElementFieldMapping("ReceivedLoan1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
        }

        /// <summary>Inits RecMoney1TypedView's mappings</summary>
        private void InitRecMoney1TypedViewMappings()
        {
            // RecMoney1TypedView targets the RecMoney table, whose name is singular like
            // PrePayment's. With 24 fields, indexes 0 to 23, it is the widest view in this
            // document.
            base.AddElementMapping("RecMoney1TypedView", @"Zenrerix", @"Default", "RecMoney", 24);
            base.AddElementFieldMapping("RecMoney1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            // FkUnitId_ maps column FK_UnitID_ as text of up to 30 characters, not Integer. A unit
            // reference here is therefore a string, unlike most identifier fields in this
            // document, including UnitIdnew in RecurringDue1TypedView.
            base.AddElementFieldMapping("RecMoney1TypedView", "FkUnitId_", @"FK_UnitID_", false, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 1);
            base.AddElementFieldMapping("RecMoney1TypedView", "RecDate", @"RecDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
            base.AddElementFieldMapping("RecMoney1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
            base.AddElementFieldMapping("RecMoney1TypedView", "PayerId", @"PayerID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
            // Comment is long text with the same LongVarWChar length as Project1TypedView's
            // Description.
            base.AddElementFieldMapping("RecMoney1TypedView", "Comment", @"Comment", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 5);
            base.AddElementFieldMapping("RecMoney1TypedView", "ResidNo", @"ResidNo", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
            // The field IsCancel maps to column isCancel, which starts with a lower-case letter.
            // Boolean columns are given length 2 and surface as System.Boolean.
            base.AddElementFieldMapping("RecMoney1TypedView", "IsCancel", @"isCancel", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7);
            base.AddElementFieldMapping("RecMoney1TypedView", "GroupId_", @"GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("RecMoney1TypedView", "AccountId", @"AccountID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            // PayKind is free text of up to 50 characters; nothing in the mapping limits it to a
            // fixed set of values.
            base.AddElementFieldMapping("RecMoney1TypedView", "PayKind", @"PayKind", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 10);
            base.AddElementFieldMapping("RecMoney1TypedView", "ReferenceId", @"ReferenceID", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 11);
            // OldCredit, NewCredit, ExtraPaid and RemainingDuesAmount are all separate Double
            // columns. The mapping carries only the stored values and does not relate them to
            // Amount or to each other.
            base.AddElementFieldMapping("RecMoney1TypedView", "OldCredit", @"OldCredit", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 12);
            base.AddElementFieldMapping("RecMoney1TypedView", "NewCredit", @"NewCredit", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 13);
            base.AddElementFieldMapping("RecMoney1TypedView", "ExtraPaid", @"ExtraPaid", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 14);
            base.AddElementFieldMapping("RecMoney1TypedView", "OnlineOrderId", @"OnlineOrderID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15);
            base.AddElementFieldMapping("RecMoney1TypedView", "ChequeId", @"ChequeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
            base.AddElementFieldMapping("RecMoney1TypedView", "RemainingDuesAmount", @"RemainingDuesAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 17);
            base.AddElementFieldMapping("RecMoney1TypedView", "RealReceivedDate", @"RealReceivedDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 18);
            base.AddElementFieldMapping("RecMoney1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 19);
            base.AddElementFieldMapping("RecMoney1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 20);
            base.AddElementFieldMapping("RecMoney1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 21);
            base.AddElementFieldMapping("RecMoney1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 22);
            // ManualPaymentId comes after the audit fields with index 23, the last slot the count
            // of 24 above allows. Another field would need index 24 and a count of 25.
            base.AddElementFieldMapping("RecMoney1TypedView", "ManualPaymentId", @"ManualPaymentID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 23);
        }

        /// <summary>Inits RecMoneyDetail1TypedView's mappings</summary>
        private void InitRecMoneyDetail1TypedViewMappings()
        {
            // RecMoneyDetail1TypedView targets RecMoneyDetails with 14 fields, indexes 0 to 13.
            // RecMoneyId is a plain Integer column, and no relation to RecMoney1TypedView is
            // declared in these mappings.
            base.AddElementMapping("RecMoneyDetail1TypedView", @"Zenrerix", @"Default", "RecMoneyDetails", 14);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "RecMoneyId", @"RecMoneyID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
            // IncomeId_, MonthlyChargeId_ and OtherExpenseId_ are three separate Integer columns,
            // each mapped on its own. Nothing here sets a rule about which of them holds a value.
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "IncomeId_", @"IncomeID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "MonthlyChargeId_", @"MonthlyChargeID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "OtherExpenseId_", @"OtherExpenseID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
            // PartialAmount is a Double with precision 15, like every other amount field in this
            // document.
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "PartialAmount", @"PartialAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "PayDate", @"PayDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
            // IsCanceled is spelled differently from RecMoney1TypedView's IsCancel, and both its
            // field and column strings keep this spelling.
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "IsCanceled", @"IsCanceled", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7);
            // BehalfOf has no Id suffix but is still mapped as an Integer column exposed as Int32.
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "BehalfOf", @"BehalfOf", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "DuesId", @"DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
            base.AddElementFieldMapping("RecMoneyDetail1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
        }

        /// <summary>Inits RecurringCost1TypedView's mappings</summary>
        private void InitRecurringCost1TypedViewMappings()
        {
            // RecurringCost1TypedView targets RecurringCosts with 14 fields, indexes 0 to 13.
            base.AddElementMapping("RecurringCost1TypedView", @"Zenrerix", @"Default", "RecurringCosts", 14);
            base.AddElementFieldMapping("RecurringCost1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            base.AddElementFieldMapping("RecurringCost1TypedView", "CostKindId", @"CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
            base.AddElementFieldMapping("RecurringCost1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
            // FromDate and ToDate are ten-character text like the other dates. Range comparisons
            // on them therefore compare strings, which orders correctly only if every stored value
            // uses the same fixed layout.
            base.AddElementFieldMapping("RecurringCost1TypedView", "FromDate", @"FromDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
            base.AddElementFieldMapping("RecurringCost1TypedView", "ToDate", @"ToDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
            base.AddElementFieldMapping("RecurringCost1TypedView", "Comment", @"Comment", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 5);
            // BankAccount_ and Contractor are Integer columns even though their names do not end
            // in Id.
            base.AddElementFieldMapping("RecurringCost1TypedView", "BankAccount_", @"BankAccount_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
            base.AddElementFieldMapping("RecurringCost1TypedView", "GroupId", @"GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
            base.AddElementFieldMapping("RecurringCost1TypedView", "Contractor", @"Contractor", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("RecurringCost1TypedView", "ProjectId", @"ProjectID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            base.AddElementFieldMapping("RecurringCost1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
            base.AddElementFieldMapping("RecurringCost1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
            base.AddElementFieldMapping("RecurringCost1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
            base.AddElementFieldMapping("RecurringCost1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
        }

        /// <summary>Inits RecurringDue1TypedView's mappings</summary>
        private void InitRecurringDue1TypedViewMappings()
        {
            // RecurringDue1TypedView targets RecurringDues with 15 fields, indexes 0 to 14.
            base.AddElementMapping("RecurringDue1TypedView", @"Zenrerix", @"Default", "RecurringDues", 15);
            base.AddElementFieldMapping("RecurringDue1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
            base.AddElementFieldMapping("RecurringDue1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
            // Comments here is bounded VarWChar of 255 characters, whereas Comment in
            // RecMoney1TypedView and RecurringCost1TypedView is long text.
            base.AddElementFieldMapping("RecurringDue1TypedView", "Comments", @"Comments", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
            base.AddElementFieldMapping("RecurringDue1TypedView", "PersonId", @"PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
            base.AddElementFieldMapping("RecurringDue1TypedView", "PersonUnitId", @"PersonUnitID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
            base.AddElementFieldMapping("RecurringDue1TypedView", "FromDate", @"FromDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
            base.AddElementFieldMapping("RecurringDue1TypedView", "ToDate", @"ToDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
            base.AddElementFieldMapping("RecurringDue1TypedView", "AdditionalTitle", @"AdditionalTitle", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
            // The field UnitIdnew has a lower-case n while its column is UnitIDNew. The two
            // strings are set separately, so renaming the field leaves the column reference
            // unchanged.
            base.AddElementFieldMapping("RecurringDue1TypedView", "UnitIdnew", @"UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
            base.AddElementFieldMapping("RecurringDue1TypedView", "DuesKindId", @"DuesKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
            base.AddElementFieldMapping("RecurringDue1TypedView", "GroupId", @"GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
            base.AddElementFieldMapping("RecurringDue1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
            base.AddElementFieldMapping("RecurringDue1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
            base.AddElementFieldMapping("RecurringDue1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
            // The last field takes index 14, one less than the count of 15 above, so every
            // declared slot is filled and none is left over.
            base.AddElementFieldMapping("RecurringDue1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
        }
        #endregion
    }
}
