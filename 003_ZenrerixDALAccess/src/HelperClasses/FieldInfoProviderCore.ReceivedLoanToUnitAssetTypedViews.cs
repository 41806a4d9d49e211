/*
 * Registers read-only field metadata for a set of typed views with the LLBLGen field-info
 * provider, with one private Init method per view. Each method first binds a field-index enum type
 * to a view-name string. It then adds one entry per column, giving the column name, CLR type, four
 * flags, enum slot, maximum length, scale and precision. The view-name string is repeated verbatim
 * in every call of a method and is the key that joins the enum to its fields. A field's slot comes
 * from its enum value, not from the order of the calls.
 */
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		/// <summary>
		/// Builds the field table for ReceivedLoan1TypedView. The element-name string passed to
		/// AddFieldIndexEnumForElementName must match the one in every AddElementFieldInfo call
		/// below it. A misspelt copy would file that field under an element the enum is not bound
		/// to.
		/// </summary>
		private void InitReceivedLoan1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(ReceivedLoan1FieldIndex), "ReceivedLoan1TypedView");
			// In LLBLGen's order, the four booleans after the type are the primary-key,
			// foreign-key, read-only and optional flags. They are followed by the field index,
			// maximum length, scale and precision. Every entry in this file passes false, false,
			// true, false and scale 0, so each field is read-only and nothing else. Numeric
			// columns carry precision and a length of 0. For example, Int32 gets 10 because
			// 2,147,483,647 has ten digits.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ReceivedLoan1FieldIndex.Id, 0, 0, 10);
			// Nullable<Double> lets a row carry no amount. Precision 15 is used for every Double
			// column in this file. The optional flag stays false even though the CLR type admits
			// null, so nullability here is expressed only through the type.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "ReturnedAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.ReturnedAmount, 0, 0, 15);
			// LoanDate is typed as a string of at most 10 characters, not a DateTime. Values
			// therefore come back as the stored text, and any parsing or date arithmetic is up to
			// the caller.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "LoanDate", typeof(System.String), false, false, true, false,  (int)ReceivedLoan1FieldIndex.LoanDate, 10, 0, 0);
			// CostId, PersonId and DuesId are plain Nullable<Int32> columns. The foreign-key flag
			// is false for them, as for every field here, so this metadata records no relation to
			// other elements.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "CostId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "DuesId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.DuesId, 0, 0, 10);
			// String columns put their limit in the maximum-length slot and leave precision at 0.
			// Here Description allows 255 characters.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)ReceivedLoan1FieldIndex.Description, 255, 0, 0);
			// The four audit columns that close most views here share one shape: dates are
			// 10-character strings and person ids are Nullable<Int32>. ResidenceStatu1TypedView
			// and Smslog1TypedView declare none of them.
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ReceivedLoan1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ReceivedLoan1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ReceivedLoan1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ReceivedLoan1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for RecMoney1TypedView. Its fields mix non-nullable and nullable
		/// numbers, so callers must check the CLR type of each field rather than assume one rule
		/// for the whole view.
		/// </summary>
		private void InitRecMoney1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(RecMoney1FieldIndex), "RecMoney1TypedView");
			base.AddElementFieldInfo("RecMoney1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)RecMoney1FieldIndex.Id, 0, 0, 10);
			// FkUnitId_ is declared as a string of up to 30 characters, not an integer. Joining or
			// comparing it with an Int32 unit id, such as Unit1TypedView.Id, needs an explicit
			// conversion.
			base.AddElementFieldInfo("RecMoney1TypedView", "FkUnitId_", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.FkUnitId_, 30, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "RecDate", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.RecDate, 10, 0, 0);
			// Unlike the Amount of ReceivedLoan1TypedView, this Amount is a non-nullable Double. A
			// row read through this view always yields a number for it.
			base.AddElementFieldInfo("RecMoney1TypedView", "Amount", typeof(System.Double), false, false, true, false,  (int)RecMoney1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("RecMoney1TypedView", "PayerId", typeof(System.Int32), false, false, true, false,  (int)RecMoney1FieldIndex.PayerId, 0, 0, 10);
			// 536870911 is the largest maximum length used in this file. It also appears on
			// RecurringCost1 Comment, Setting1 Vvalue, and Smslog1 Body and ErrorText.
			base.AddElementFieldInfo("RecMoney1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.Comment, 536870911, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "ResidNo", typeof(System.Int32), false, false, true, false,  (int)RecMoney1FieldIndex.ResidNo, 0, 0, 10);
			// Boolean columns in this file all pass 2 in the length slot and 0 for precision. They
			// are the only non-string types with a non-zero length.
			base.AddElementFieldInfo("RecMoney1TypedView", "IsCancel", typeof(System.Boolean), false, false, true, false,  (int)RecMoney1FieldIndex.IsCancel, 2, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "GroupId_", typeof(System.Int32), false, false, true, false,  (int)RecMoney1FieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("RecMoney1TypedView", "AccountId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.AccountId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoney1TypedView", "PayKind", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.PayKind, 50, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "ReferenceId", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.ReferenceId, 255, 0, 0);
			// OldCredit, NewCredit and ExtraPaid are all Nullable<Double> with precision 15. A
			// missing value arrives as null, not 0, so sums over these fields must handle null
			// explicitly.
			base.AddElementFieldInfo("RecMoney1TypedView", "OldCredit", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecMoney1FieldIndex.OldCredit, 0, 0, 15);
			base.AddElementFieldInfo("RecMoney1TypedView", "NewCredit", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecMoney1FieldIndex.NewCredit, 0, 0, 15);
			base.AddElementFieldInfo("RecMoney1TypedView", "ExtraPaid", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecMoney1FieldIndex.ExtraPaid, 0, 0, 15);
			base.AddElementFieldInfo("RecMoney1TypedView", "OnlineOrderId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.OnlineOrderId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoney1TypedView", "ChequeId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.ChequeId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoney1TypedView", "RemainingDuesAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecMoney1FieldIndex.RemainingDuesAmount, 0, 0, 15);
			// RealReceivedDate is a second 10-character date string next to RecDate, and the two
			// are independent columns. Comparing them as text only orders correctly if both use
			// the same fixed-width format.
			base.AddElementFieldInfo("RecMoney1TypedView", "RealReceivedDate", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.RealReceivedDate, 10, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoney1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)RecMoney1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("RecMoney1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.UpdatePersonId, 0, 0, 10);
			// ManualPaymentId is added after the audit columns. Its slot still comes from
			// RecMoney1FieldIndex.ManualPaymentId, so moving the call would not change its index.
			base.AddElementFieldInfo("RecMoney1TypedView", "ManualPaymentId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoney1FieldIndex.ManualPaymentId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for RecMoneyDetail1TypedView. Its RecMoneyId is a
		/// Nullable&lt;Int32&gt;, while RecMoney1TypedView.Id is a plain Int32, so joining the two
		/// needs null handling on this side.
		/// </summary>
		private void InitRecMoneyDetail1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(RecMoneyDetail1FieldIndex), "RecMoneyDetail1TypedView");
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "RecMoneyId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.RecMoneyId, 0, 0, 10);
			// IncomeId_, MonthlyChargeId_ and OtherExpenseId_ are separate Nullable<Int32>
			// columns. A row can hold any combination of them, including none.
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "IncomeId_", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.IncomeId_, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "MonthlyChargeId_", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.MonthlyChargeId_, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "OtherExpenseId_", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.OtherExpenseId_, 0, 0, 10);
			// PartialAmount is Nullable<Double>. PayDate on the next line is a 10-character
			// string, like the other date columns.
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "PartialAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.PartialAmount, 0, 0, 15);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "PayDate", typeof(System.String), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.PayDate, 10, 0, 0);
			// The name here is IsCanceled, while RecMoney1TypedView uses IsCancel. Fields are
			// matched by the exact name string, so the two spellings cannot be swapped between
			// views.
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "IsCanceled", typeof(System.Boolean), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.IsCanceled, 2, 0, 0);
			// BehalfOf and DuesId are Nullable<Int32> columns with precision 10.
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "BehalfOf", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.BehalfOf, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "DuesId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("RecMoneyDetail1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecMoneyDetail1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for RecurringCost1TypedView. It describes a period through
		/// FromDate and ToDate together with an amount and several nullable references.
		/// </summary>
		private void InitRecurringCost1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(RecurringCost1FieldIndex), "RecurringCost1TypedView");
			base.AddElementFieldInfo("RecurringCost1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)RecurringCost1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.CostKindId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecurringCost1FieldIndex.Amount, 0, 0, 15);
			// FromDate and ToDate are 10-character strings. Range checks on them are text
			// comparisons unless the caller parses them first.
			base.AddElementFieldInfo("RecurringCost1TypedView", "FromDate", typeof(System.String), false, false, true, false,  (int)RecurringCost1FieldIndex.FromDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringCost1TypedView", "ToDate", typeof(System.String), false, false, true, false,  (int)RecurringCost1FieldIndex.ToDate, 10, 0, 0);
			// This Comment uses the 536870911 length, while RecurringDue1TypedView.Comments is
			// limited to 255. The two views therefore differ in how much text they allow.
			base.AddElementFieldInfo("RecurringCost1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)RecurringCost1FieldIndex.Comment, 536870911, 0, 0);
			// BankAccount_, GroupId, Contractor and ProjectId are all Nullable<Int32>. Here
			// GroupId is nullable, while Unit1TypedView.GroupId is a plain Int32.
			base.AddElementFieldInfo("RecurringCost1TypedView", "BankAccount_", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.BankAccount_, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "GroupId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "Contractor", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.Contractor, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "ProjectId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.ProjectId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)RecurringCost1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringCost1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringCost1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)RecurringCost1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringCost1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringCost1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for RecurringDue1TypedView. It carries both PersonId and
		/// PersonUnitId, along with its own date range and kind.
		/// </summary>
		private void InitRecurringDue1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(RecurringDue1FieldIndex), "RecurringDue1TypedView");
			base.AddElementFieldInfo("RecurringDue1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)RecurringDue1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)RecurringDue1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("RecurringDue1TypedView", "Comments", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.Comments, 255, 0, 0);
			base.AddElementFieldInfo("RecurringDue1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.PersonUnitId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "FromDate", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.FromDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringDue1TypedView", "ToDate", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.ToDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringDue1TypedView", "AdditionalTitle", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.AdditionalTitle, 255, 0, 0);
			// UnitIdnew is Nullable<Int32> here and in ResidenceRecord1TypedView and
			// UnitAsset1TypedView, so the same name maps to the same CLR type in all three views.
			base.AddElementFieldInfo("RecurringDue1TypedView", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "DuesKindId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.DuesKindId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "GroupId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringDue1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("RecurringDue1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)RecurringDue1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("RecurringDue1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RecurringDue1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for ResidenceRecord1TypedView, keyed by an Int32 Id. It carries a
		/// 10-character ChangeDate string and nullable references to unit, person and status.
		/// </summary>
		private void InitResidenceRecord1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(ResidenceRecord1FieldIndex), "ResidenceRecord1TypedView");
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ResidenceRecord1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "ChangeDate", typeof(System.String), false, false, true, false,  (int)ResidenceRecord1FieldIndex.ChangeDate, 10, 0, 0);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.PersonUnitId, 0, 0, 10);
			// StatusId is Nullable<Byte> with precision 3, since 255 has three digits. That
			// matches the non-nullable Byte Id of ResidenceStatu1TypedView.
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "StatusId", typeof(System.Nullable<System.Byte>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.StatusId, 0, 0, 3);
			// PersonCount is also Nullable<Byte>, so its values range from 0 to 255 when present.
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "PersonCount", typeof(System.Nullable<System.Byte>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.PersonCount, 0, 0, 3);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ResidenceRecord1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ResidenceRecord1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ResidenceRecord1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ResidenceRecord1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the smallest table in this file: ResidenceStatu1TypedView has only an Id and a
		/// Status text, with no audit columns.
		/// </summary>
		private void InitResidenceStatu1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(ResidenceStatu1FieldIndex), "ResidenceStatu1TypedView");
			// Id is a non-nullable Byte with precision 3. It is the only Byte key in this file.
			base.AddElementFieldInfo("ResidenceStatu1TypedView", "Id", typeof(System.Byte), false, false, true, false,  (int)ResidenceStatu1FieldIndex.Id, 0, 0, 3);
			base.AddElementFieldInfo("ResidenceStatu1TypedView", "Status", typeof(System.String), false, false, true, false,  (int)ResidenceStatu1FieldIndex.Status, 255, 0, 0);
		}

		/// <summary>
		/// Builds the field table for Role1TypedView: an Int32 Id, a RoleName of up to 255
		/// characters and the four audit columns.
		/// </summary>
		private void InitRole1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(Role1FieldIndex), "Role1TypedView");
			base.AddElementFieldInfo("Role1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Role1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Role1TypedView", "RoleName", typeof(System.String), false, false, true, false,  (int)Role1FieldIndex.RoleName, 255, 0, 0);
			base.AddElementFieldInfo("Role1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Role1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Role1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Role1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Role1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Role1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Role1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Role1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for RoleSectionAccess1TypedView. It has no Id field; SectionId
		/// and RoleId are non-nullable Int32 values added first.
		/// </summary>
		private void InitRoleSectionAccess1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(RoleSectionAccess1FieldIndex), "RoleSectionAccess1TypedView");
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "SectionId", typeof(System.Int32), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.SectionId, 0, 0, 10);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "RoleId", typeof(System.Int32), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.RoleId, 0, 0, 10);
			// AllowView, AllowEdit, AllowAdd and AllowDelete are non-nullable Booleans. Each row
			// therefore always yields a definite true or false for all four.
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "AllowView", typeof(System.Boolean), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.AllowView, 2, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "AllowEdit", typeof(System.Boolean), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.AllowEdit, 2, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "AllowAdd", typeof(System.Boolean), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.AllowAdd, 2, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "AllowDelete", typeof(System.Boolean), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.AllowDelete, 2, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("RoleSectionAccess1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)RoleSectionAccess1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for Section1TypedView: an Int32 Id, a Name of up to 50 characters
		/// and the audit columns.
		/// </summary>
		private void InitSection1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(Section1FieldIndex), "Section1TypedView");
			base.AddElementFieldInfo("Section1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Section1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Section1TypedView", "Name", typeof(System.String), false, false, true, false,  (int)Section1FieldIndex.Name, 50, 0, 0);
			base.AddElementFieldInfo("Section1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Section1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Section1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Section1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Section1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Section1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Section1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Section1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for Setting1TypedView. Variable and Vvalue are added before Id,
		/// yet each slot still comes from Setting1FieldIndex, so call order does not decide the
		/// index.
		/// </summary>
		private void InitSetting1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(Setting1FieldIndex), "Setting1TypedView");
			// Variable allows 100 characters, while Vvalue on the next line uses the 536870911
			// length.
			base.AddElementFieldInfo("Setting1TypedView", "Variable", typeof(System.String), false, false, true, false,  (int)Setting1FieldIndex.Variable, 100, 0, 0);
			base.AddElementFieldInfo("Setting1TypedView", "Vvalue", typeof(System.String), false, false, true, false,  (int)Setting1FieldIndex.Vvalue, 536870911, 0, 0);
			// GroupId_ is a non-nullable Int32 in this view, as it is in RecMoney1TypedView and
			// UnitAsset1TypedView.
			base.AddElementFieldInfo("Setting1TypedView", "GroupId_", typeof(System.Int32), false, false, true, false,  (int)Setting1FieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("Setting1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Setting1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Setting1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Setting1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Setting1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Setting1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Setting1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Setting1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Setting1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Setting1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for Smslog1TypedView. It declares no audit columns; its own
		/// date-times and status fields take their place.
		/// </summary>
		private void InitSmslog1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(Smslog1FieldIndex), "Smslog1TypedView");
			base.AddElementFieldInfo("Smslog1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Smslog1FieldIndex.Id, 0, 0, 10);
			// Mobile allows 15 characters, and UserId on the next line is Nullable<Int32>.
			base.AddElementFieldInfo("Smslog1TypedView", "Mobile", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.Mobile, 15, 0, 0);
			base.AddElementFieldInfo("Smslog1TypedView", "UserId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Smslog1FieldIndex.UserId, 0, 0, 10);
			// CreateDateTime and SentDateTime are strings of up to 20 characters, not the 10 used
			// for date-only columns. They therefore hold a longer text form.
			base.AddElementFieldInfo("Smslog1TypedView", "CreateDateTime", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.CreateDateTime, 20, 0, 0);
			base.AddElementFieldInfo("Smslog1TypedView", "SentDateTime", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.SentDateTime, 20, 0, 0);
			base.AddElementFieldInfo("Smslog1TypedView", "Body", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.Body, 536870911, 0, 0);
			// Status and AttemptCount are Nullable<Int32>, so a log row may carry neither.
			base.AddElementFieldInfo("Smslog1TypedView", "Status", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Smslog1FieldIndex.Status, 0, 0, 10);
			base.AddElementFieldInfo("Smslog1TypedView", "ErrorText", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.ErrorText, 536870911, 0, 0);
			base.AddElementFieldInfo("Smslog1TypedView", "AttemptCount", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Smslog1FieldIndex.AttemptCount, 0, 0, 10);
			// SmsKey is a string of up to 50 characters and is the last field added for this view.
			base.AddElementFieldInfo("Smslog1TypedView", "SmsKey", typeof(System.String), false, false, true, false,  (int)Smslog1FieldIndex.SmsKey, 50, 0, 0);
		}

		/// <summary>
		/// Builds the largest field table in this file, 27 fields for Unit1TypedView, with numeric,
		/// Boolean, text and billing-id columns.
		/// </summary>
		private void InitUnit1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(Unit1FieldIndex), "Unit1TypedView");
			base.AddElementFieldInfo("Unit1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Unit1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Unit1TypedView", "UnitName", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.UnitName, 30, 0, 0);
			// Metraj is the only Nullable<Single> in this file. Its precision is 7, matching the
			// roughly seven significant digits a Single holds.
			base.AddElementFieldInfo("Unit1TypedView", "Metraj", typeof(System.Nullable<System.Single>), false, false, true, false,  (int)Unit1FieldIndex.Metraj, 0, 0, 7);
			base.AddElementFieldInfo("Unit1TypedView", "IsEmpty", typeof(System.Boolean), false, false, true, false,  (int)Unit1FieldIndex.IsEmpty, 2, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "NoCharge", typeof(System.Boolean), false, false, true, false,  (int)Unit1FieldIndex.NoCharge, 2, 0, 0);
			// Stage is Nullable<Int16> with precision 5, since 32,767 has five digits.
			base.AddElementFieldInfo("Unit1TypedView", "Stage", typeof(System.Nullable<System.Int16>), false, false, true, false,  (int)Unit1FieldIndex.Stage, 0, 0, 5);
			base.AddElementFieldInfo("Unit1TypedView", "GroupId", typeof(System.Int32), false, false, true, false,  (int)Unit1FieldIndex.GroupId, 0, 0, 10);
			// RoomCount is a string of at most 2 characters, not a number. Sorting or summing it
			// needs conversion first.
			base.AddElementFieldInfo("Unit1TypedView", "RoomCount", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.RoomCount, 2, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "GeoPlace", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.GeoPlace, 50, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "PostalCode", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.PostalCode, 10, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.Description, 255, 0, 0);
			// The three meter-serial columns each allow 50 characters.
			base.AddElementFieldInfo("Unit1TypedView", "SerialofWaterCounter", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.SerialofWaterCounter, 50, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "SerialofGasCounter", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.SerialofGasCounter, 50, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "SerialofElectricCounter", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.SerialofElectricCounter, 50, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "Tel", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.Tel, 100, 0, 0);
			// DefaultChargeAmount is Nullable<Double> and UnitCode is Nullable<Int32>. A unit may
			// lack either.
			base.AddElementFieldInfo("Unit1TypedView", "DefaultChargeAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)Unit1FieldIndex.DefaultChargeAmount, 0, 0, 15);
			base.AddElementFieldInfo("Unit1TypedView", "UnitCode", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Unit1FieldIndex.UnitCode, 0, 0, 10);
			base.AddElementFieldInfo("Unit1TypedView", "OwnerPaymentCode", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.OwnerPaymentCode, 255, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "TenantPaymentCode", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.TenantPaymentCode, 255, 0, 0);
			// The four billing ids are strings of up to 20 characters, so leading zeros in them
			// are kept as text.
			base.AddElementFieldInfo("Unit1TypedView", "GasBillingId", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.GasBillingId, 20, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "WaterBillingId", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.WaterBillingId, 20, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "ElectricityBillingId", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.ElectricityBillingId, 20, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "PhoneBillingId", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.PhoneBillingId, 20, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Unit1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Unit1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Unit1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Unit1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Unit1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>
		/// Builds the field table for UnitAsset1TypedView. It holds an asset type reference, a text
		/// unit id, a numeric unit id and an amount.
		/// </summary>
		private void InitUnitAsset1TypedViewInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(UnitAsset1FieldIndex), "UnitAsset1TypedView");
			base.AddElementFieldInfo("UnitAsset1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)UnitAsset1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("UnitAsset1TypedView", "AssetTypeId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)UnitAsset1FieldIndex.AssetTypeId, 0, 0, 10);
			// UnitId_ is a string of up to 255 characters, while UnitIdnew is a Nullable<Int32>.
			// The two unit references use different CLR types.
			base.AddElementFieldInfo("UnitAsset1TypedView", "UnitId_", typeof(System.String), false, false, true, false,  (int)UnitAsset1FieldIndex.UnitId_, 255, 0, 0);
			base.AddElementFieldInfo("UnitAsset1TypedView", "GroupId_", typeof(System.Int32), false, false, true, false,  (int)UnitAsset1FieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("UnitAsset1TypedView", "Number", typeof(System.String), false, false, true, false,  (int)UnitAsset1FieldIndex.Number, 255, 0, 0);
			base.AddElementFieldInfo("UnitAsset1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)UnitAsset1FieldIndex.Comment, 255, 0, 0);
			base.AddElementFieldInfo("UnitAsset1TypedView", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)UnitAsset1FieldIndex.UnitIdnew, 0, 0, 10);
			// Amount is Nullable<Double> with precision 15, like the other Double columns in this
			// file.
			base.AddElementFieldInfo("UnitAsset1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)UnitAsset1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("UnitAsset1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)UnitAsset1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAsset1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)UnitAsset1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAsset1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)UnitAsset1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAsset1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)UnitAsset1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
	}
}
