/*
 * Registers column metadata for thirteen typed views with the field-info store that
 * FieldInfoProviderCore inherits from the LLBLGen Pro FieldInfoProviderBase. Each private Init
 * method first binds a view's element name to its field-index enum. It then calls
 * AddElementFieldInfo once per column, passing that same element name, the column's .NET type,
 * four flags, the enum slot and three size values. The element-name string is what ties a method's
 * calls together, and the enum member cast to int fixes the slot each column's metadata is stored
 * under. Every call in this file passes the flags false, false, true, false, so columns differ
 * only in type, slot and sizes.
 */
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;

namespace Zenrerix.DALAccess.HelperClasses
{
	#region Class FieldInfoProviderCore		
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		/// <summary>
		/// Inits ExpenseUnitUsageHistory1TypedView's FieldInfo objects
		/// </summary>
		private void InitExpenseUnitUsageHistory1TypedViewInfos()
		{
			// Binds ExpenseUnitUsageHistory1FieldIndex to the element name
			// "ExpenseUnitUsageHistory1TypedView". The twelve calls below repeat that exact
			// literal, so renaming the view means changing all thirteen strings together; a
			// mismatch would put the columns under a different element name from the enum bound
			// here.
			AddFieldIndexEnumForElementName(typeof(ExpenseUnitUsageHistory1FieldIndex), "ExpenseUnitUsageHistory1TypedView");

			// After the type, the arguments are isPrimaryKey, isForeignKey, isReadOnly,
			// isNullable, field index, max length, scale and precision. For this Int32 Id that
			// gives max length 0, scale 0 and precision 10, which is the digit count of
			// Int32.MaxValue, 2147483647.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.Id, 0, 0, 10);
			// String columns put their size in the max-length slot and leave precision at 0.
			// UnitId_ allows 30 characters, while the integer columns around it pass a length of 0
			// and a precision of 10 instead.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "UnitId_", typeof(System.String), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.UnitId_, 30, 0, 0);
			// GroupId_, CostKindId and CostId are nullable Int32 values, but the foreign-key flag
			// is false for each, so these calls record no link to other elements.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "GroupId_", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.GroupId_, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.CostKindId, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "CostId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.CostId, 0, 0, 10);
			// CounterNumber and Usage are nullable doubles with precision 15, the number of
			// significant decimal digits a double reliably keeps, and scale 0, the pattern every
			// Double column in this file follows.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "CounterNumber", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.CounterNumber, 0, 0, 15);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "Usage", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.Usage, 0, 0, 15);
			// UnitIdnew is registered as Nullable<Int32>, while UnitId_ above is a 30-character
			// string. They are two distinct columns of different types, and a value from one
			// cannot be compared with the other without conversion.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.UnitIdnew, 0, 0, 10);
			// Insert and update dates are strings with max length 10, not DateTime, so sorting or
			// range filtering on them compares text. The four audit columns InsertDate,
			// InsertPersonId, UpdateDate and UpdatePersonId close eleven of the thirteen views in
			// this file, always in that order.
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("ExpenseUnitUsageHistory1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitUsageHistory1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits ExtraTransaction1TypedView's FieldInfo objects
		/// </summary>
		private void InitExtraTransaction1TypedViewInfos()
		{
			// Same two-step pattern for ExtraTransaction1TypedView: the index enum is bound first,
			// then twelve columns follow, each passing the ExtraTransaction1FieldIndex member that
			// carries its name.
			AddFieldIndexEnumForElementName(typeof(ExtraTransaction1FieldIndex), "ExtraTransaction1TypedView");

			AddElementFieldInfo("ExtraTransaction1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ExtraTransaction1FieldIndex.Id, 0, 0, 10);
			// TransDate uses the 10-character string date form shared with the audit columns at
			// the end of this method.
			AddElementFieldInfo("ExtraTransaction1TypedView", "TransDate", typeof(System.String), false, false, true, false,  (int)ExtraTransaction1FieldIndex.TransDate, 10, 0, 0);
			// DepositAmount and WithdrawAmount are separate nullable doubles, so a row can hold
			// either, both or neither. This registration does not enforce that only one is set.
			AddElementFieldInfo("ExtraTransaction1TypedView", "DepositAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.DepositAmount, 0, 0, 15);
			AddElementFieldInfo("ExtraTransaction1TypedView", "WithdrawAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.WithdrawAmount, 0, 0, 15);
			AddElementFieldInfo("ExtraTransaction1TypedView", "AccountId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.AccountId, 0, 0, 10);
			// Description gets 536870911 as its max length, the largest in the file. The same
			// length is used for GuaranteeCheque1 Description, IssuedCheque1 Comment, Log1
			// Description, MessageTemplate1 MessageText and Note1 Body, while the shorter text
			// columns use 255 or less.
			AddElementFieldInfo("ExtraTransaction1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)ExtraTransaction1FieldIndex.Description, 536870911, 0, 0);
			// RecMoneyId and CostId are nullable ints with precision 10, and like every column
			// here they are not flagged as foreign keys.
			AddElementFieldInfo("ExtraTransaction1TypedView", "RecMoneyId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.RecMoneyId, 0, 0, 10);
			AddElementFieldInfo("ExtraTransaction1TypedView", "CostId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.CostId, 0, 0, 10);
			AddElementFieldInfo("ExtraTransaction1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ExtraTransaction1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("ExtraTransaction1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("ExtraTransaction1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ExtraTransaction1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("ExtraTransaction1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)ExtraTransaction1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits GrantedLoan1TypedView's FieldInfo objects
		/// </summary>
		private void InitGrantedLoan1TypedViewInfos()
		{
			// Binds GrantedLoan1FieldIndex to "GrantedLoan1TypedView" before its twelve columns
			// are added with the same literal.
			AddFieldIndexEnumForElementName(typeof(GrantedLoan1FieldIndex), "GrantedLoan1TypedView");

			AddElementFieldInfo("GrantedLoan1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)GrantedLoan1FieldIndex.Id, 0, 0, 10);
			// Amount and ReturnedAmount are both nullable doubles with precision 15. No balance
			// column is registered for this view, so any remaining amount must be worked out from
			// these two values.
			AddElementFieldInfo("GrantedLoan1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)GrantedLoan1FieldIndex.Amount, 0, 0, 15);
			AddElementFieldInfo("GrantedLoan1TypedView", "ReturnedAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)GrantedLoan1FieldIndex.ReturnedAmount, 0, 0, 15);
			// LoanDate uses the same 10-character string date form as the audit dates.
			AddElementFieldInfo("GrantedLoan1TypedView", "LoanDate", typeof(System.String), false, false, true, false,  (int)GrantedLoan1FieldIndex.LoanDate, 10, 0, 0);
			AddElementFieldInfo("GrantedLoan1TypedView", "CostId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GrantedLoan1FieldIndex.CostId, 0, 0, 10);
			// CostId, DuesId and PersonId are nullable ints, each passed in its own
			// GrantedLoan1FieldIndex slot.
			AddElementFieldInfo("GrantedLoan1TypedView", "DuesId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GrantedLoan1FieldIndex.DuesId, 0, 0, 10);
			AddElementFieldInfo("GrantedLoan1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GrantedLoan1FieldIndex.PersonId, 0, 0, 10);
			// Unlike the 536870911-length Description in ExtraTransaction1 and GuaranteeCheque1,
			// this Description is capped at 255 characters, the same as the one in Group1.
			AddElementFieldInfo("GrantedLoan1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)GrantedLoan1FieldIndex.Description, 255, 0, 0);
			AddElementFieldInfo("GrantedLoan1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)GrantedLoan1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("GrantedLoan1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GrantedLoan1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("GrantedLoan1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)GrantedLoan1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("GrantedLoan1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GrantedLoan1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits Group1TypedView's FieldInfo objects
		/// </summary>
		private void InitGroup1TypedViewInfos()
		{
			// Binds Group1FieldIndex to "Group1TypedView". The fifteen columns that follow make
			// this one of the three widest views here after MonthlyChargeFormula1.
			AddFieldIndexEnumForElementName(typeof(Group1FieldIndex), "Group1TypedView");

			// Id is the Int32 with precision 10 and max length 0 that opens most views in this
			// file; IncomeType1 is the exception.
			AddElementFieldInfo("Group1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Group1FieldIndex.Id, 0, 0, 10);
			AddElementFieldInfo("Group1TypedView", "Name", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.Name, 255, 0, 0);
			// CoPerson, CoMetrazh, CoStage and CoUnit are all nullable doubles with precision 15,
			// registered side by side. Their slots come from Group1FieldIndex, so the enum members
			// and these calls must change together if columns are reordered.
			AddElementFieldInfo("Group1TypedView", "CoPerson", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)Group1FieldIndex.CoPerson, 0, 0, 15);
			AddElementFieldInfo("Group1TypedView", "CoMetrazh", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)Group1FieldIndex.CoMetrazh, 0, 0, 15);
			AddElementFieldInfo("Group1TypedView", "CoStage", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)Group1FieldIndex.CoStage, 0, 0, 15);
			AddElementFieldInfo("Group1TypedView", "CoUnit", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)Group1FieldIndex.CoUnit, 0, 0, 15);
			AddElementFieldInfo("Group1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.Description, 255, 0, 0);
			// The water, gas and electric serial columns share a 50-character limit and are
			// strings, so leading zeros or letters in a serial are kept.
			AddElementFieldInfo("Group1TypedView", "SerialofWaterCounter", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.SerialofWaterCounter, 50, 0, 0);
			AddElementFieldInfo("Group1TypedView", "SerialofGasCounter", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.SerialofGasCounter, 50, 0, 0);
			AddElementFieldInfo("Group1TypedView", "SerialofElectricCounter", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.SerialofElectricCounter, 50, 0, 0);
			// ParkingCount is registered as a string of at most 4 characters, not a number, so
			// ordering on it is textual: "10" sorts before "9" unless the reader converts it
			// first.
			AddElementFieldInfo("Group1TypedView", "ParkingCount", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.ParkingCount, 4, 0, 0);
			AddElementFieldInfo("Group1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("Group1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Group1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("Group1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Group1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("Group1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Group1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits GuaranteeCheque1TypedView's FieldInfo objects
		/// </summary>
		private void InitGuaranteeCheque1TypedViewInfos()
		{
			// Binds GuaranteeCheque1FieldIndex to "GuaranteeCheque1TypedView" ahead of fifteen
			// columns.
			AddFieldIndexEnumForElementName(typeof(GuaranteeCheque1FieldIndex), "GuaranteeCheque1TypedView");

			AddElementFieldInfo("GuaranteeCheque1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Id, 0, 0, 10);
			// Number, Bank, Branch and Owner are four 255-character strings. A cheque number is
			// text here, so leading zeros are kept.
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Number", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Number, 255, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Bank", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Bank, 255, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Branch", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Branch, 255, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Owner", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Owner, 255, 0, 0);
			// ChequeDate, ReturnDate and ReceivedDate each use the 10-character string date form.
			// They are independent columns, and no ordering between them is enforced by these
			// calls.
			AddElementFieldInfo("GuaranteeCheque1TypedView", "ChequeDate", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.ChequeDate, 10, 0, 0);
			// Amount is a nullable double with precision 15, like the other money columns in this
			// file.
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Amount, 0, 0, 15);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "ReturnDate", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.ReturnDate, 10, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "ReceivedDate", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.ReceivedDate, 10, 0, 0);
			// Description uses the long 536870911 length, unlike the 255-character columns above
			// it.
			AddElementFieldInfo("GuaranteeCheque1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.Description, 536870911, 0, 0);
			// PersonId is a nullable int with precision 10, the same shape as the other *Id
			// columns.
			AddElementFieldInfo("GuaranteeCheque1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.PersonId, 0, 0, 10);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("GuaranteeCheque1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)GuaranteeCheque1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits IncomeType1TypedView's FieldInfo objects
		/// </summary>
		private void InitIncomeType1TypedViewInfos()
		{
			// Binds IncomeType1FieldIndex to "IncomeType1TypedView". With five columns and no
			// audit quartet, this view breaks the pattern followed by most of the others.
			AddFieldIndexEnumForElementName(typeof(IncomeType1FieldIndex), "IncomeType1TypedView");

			// This view uses IncomeId in place of Id. It still receives false for the primary-key
			// flag, as every column in this file does.
			AddElementFieldInfo("IncomeType1TypedView", "IncomeId", typeof(System.Int32), false, false, true, false,  (int)IncomeType1FieldIndex.IncomeId, 0, 0, 10);
			// IncomeName, IncomeGroup and IncomeTopGroup are three 255-character strings. The
			// grouping is held as text, not as ids.
			AddElementFieldInfo("IncomeType1TypedView", "IncomeName", typeof(System.String), false, false, true, false,  (int)IncomeType1FieldIndex.IncomeName, 255, 0, 0);
			AddElementFieldInfo("IncomeType1TypedView", "IncomeGroup", typeof(System.String), false, false, true, false,  (int)IncomeType1FieldIndex.IncomeGroup, 255, 0, 0);
			AddElementFieldInfo("IncomeType1TypedView", "IncomeTopGroup", typeof(System.String), false, false, true, false,  (int)IncomeType1FieldIndex.IncomeTopGroup, 255, 0, 0);
			// IsSystematic is a non-nullable Boolean. Booleans in this file pass 2 in the
			// max-length slot and 0 for scale and precision.
			AddElementFieldInfo("IncomeType1TypedView", "IsSystematic", typeof(System.Boolean), false, false, true, false,  (int)IncomeType1FieldIndex.IsSystematic, 2, 0, 0);
		}
		/// <summary>
		/// Inits IssuedCheque1TypedView's FieldInfo objects
		/// </summary>
		private void InitIssuedCheque1TypedViewInfos()
		{
			// Binds IssuedCheque1FieldIndex to "IssuedCheque1TypedView" ahead of fifteen columns,
			// the last four being the audit quartet.
			AddFieldIndexEnumForElementName(typeof(IssuedCheque1FieldIndex), "IssuedCheque1TypedView");

			AddElementFieldInfo("IssuedCheque1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)IssuedCheque1FieldIndex.Id, 0, 0, 10);
			AddElementFieldInfo("IssuedCheque1TypedView", "Number", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.Number, 255, 0, 0);
			// ChequeDate, like VosoolDate and ReturnBackDate below, is a 10-character string date.
			AddElementFieldInfo("IssuedCheque1TypedView", "ChequeDate", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.ChequeDate, 10, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)IssuedCheque1FieldIndex.Amount, 0, 0, 15);
			// VosoolDate and ReturnBackDate are kept under the names that IssuedCheque1FieldIndex
			// uses; each call's name and enum member must stay identical.
			AddElementFieldInfo("IssuedCheque1TypedView", "VosoolDate", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.VosoolDate, 10, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "ReturnBackDate", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.ReturnBackDate, 10, 0, 0);
			// AccountId and CheckBookId are nullable ints, but with the foreign-key flag false,
			// these calls record no link between them.
			AddElementFieldInfo("IssuedCheque1TypedView", "AccountId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)IssuedCheque1FieldIndex.AccountId, 0, 0, 10);
			// Comment takes the long 536870911 max length, the counterpart of Description in the
			// other views.
			AddElementFieldInfo("IssuedCheque1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.Comment, 536870911, 0, 0);
			// Ssid is a 50-character string, and DarVajh on the next line is a 255-character
			// string.
			AddElementFieldInfo("IssuedCheque1TypedView", "Ssid", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.Ssid, 50, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "DarVajh", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.DarVajh, 255, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "CheckBookId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)IssuedCheque1FieldIndex.CheckBookId, 0, 0, 10);
			AddElementFieldInfo("IssuedCheque1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)IssuedCheque1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("IssuedCheque1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)IssuedCheque1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("IssuedCheque1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)IssuedCheque1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits Log1TypedView's FieldInfo objects
		/// </summary>
		private void InitLog1TypedViewInfos()
		{
			// Binds Log1FieldIndex to "Log1TypedView". Its eight columns hold no insert or update
			// audit fields; the log row carries its own ActionDate, ActionTime and UserId instead.
			AddFieldIndexEnumForElementName(typeof(Log1FieldIndex), "Log1TypedView");

			AddElementFieldInfo("Log1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Log1FieldIndex.Id, 0, 0, 10);
			AddElementFieldInfo("Log1TypedView", "ItemId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Log1FieldIndex.ItemId, 0, 0, 10);
			// Section and Action are nullable bytes with precision 3, matching Byte's range of 0
			// to 255, so any code above 255 cannot be held in these columns.
			AddElementFieldInfo("Log1TypedView", "Section", typeof(System.Nullable<System.Byte>), false, false, true, false,  (int)Log1FieldIndex.Section, 0, 0, 3);
			AddElementFieldInfo("Log1TypedView", "Action", typeof(System.Nullable<System.Byte>), false, false, true, false,  (int)Log1FieldIndex.Action, 0, 0, 3);
			// ActionDate is a 10-character string, and ActionTime on the next line is a separate
			// 8-character string. Ordering entries across days needs both values, compared date
			// first, then time.
			AddElementFieldInfo("Log1TypedView", "ActionDate", typeof(System.String), false, false, true, false,  (int)Log1FieldIndex.ActionDate, 10, 0, 0);
			AddElementFieldInfo("Log1TypedView", "ActionTime", typeof(System.String), false, false, true, false,  (int)Log1FieldIndex.ActionTime, 8, 0, 0);
			AddElementFieldInfo("Log1TypedView", "UserId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Log1FieldIndex.UserId, 0, 0, 10);
			// Description uses the long 536870911 max length.
			AddElementFieldInfo("Log1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)Log1FieldIndex.Description, 536870911, 0, 0);
		}
		/// <summary>
		/// Inits MessageTemplate1TypedView's FieldInfo objects
		/// </summary>
		private void InitMessageTemplate1TypedViewInfos()
		{
			// Binds MessageTemplate1FieldIndex to "MessageTemplate1TypedView" ahead of nine
			// columns.
			AddFieldIndexEnumForElementName(typeof(MessageTemplate1FieldIndex), "MessageTemplate1TypedView");

			AddElementFieldInfo("MessageTemplate1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)MessageTemplate1FieldIndex.Id, 0, 0, 10);
			AddElementFieldInfo("MessageTemplate1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)MessageTemplate1FieldIndex.Title, 255, 0, 0);
			// MessageText takes the long 536870911 max length, while Title above is capped at 255.
			AddElementFieldInfo("MessageTemplate1TypedView", "MessageText", typeof(System.String), false, false, true, false,  (int)MessageTemplate1FieldIndex.MessageText, 536870911, 0, 0);
			// MessageTypeId is a nullable int of the same shape as MessageType1's Id registered
			// below, but its foreign-key flag is false, so this call declares no link between the
			// two views.
			AddElementFieldInfo("MessageTemplate1TypedView", "MessageTypeId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MessageTemplate1FieldIndex.MessageTypeId, 0, 0, 10);
			// PatternCode is a 50-character string.
			AddElementFieldInfo("MessageTemplate1TypedView", "PatternCode", typeof(System.String), false, false, true, false,  (int)MessageTemplate1FieldIndex.PatternCode, 50, 0, 0);
			AddElementFieldInfo("MessageTemplate1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)MessageTemplate1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("MessageTemplate1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MessageTemplate1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("MessageTemplate1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)MessageTemplate1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("MessageTemplate1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MessageTemplate1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits MessageType1TypedView's FieldInfo objects
		/// </summary>
		private void InitMessageType1TypedViewInfos()
		{
			// Binds MessageType1FieldIndex to "MessageType1TypedView". Its six columns are Id,
			// Title and the four audit columns.
			AddFieldIndexEnumForElementName(typeof(MessageType1FieldIndex), "MessageType1TypedView");

			AddElementFieldInfo("MessageType1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)MessageType1FieldIndex.Id, 0, 0, 10);
			// Title is capped at 100 characters here, shorter than the 255-character Title in
			// MessageTemplate1.
			AddElementFieldInfo("MessageType1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)MessageType1FieldIndex.Title, 100, 0, 0);
			AddElementFieldInfo("MessageType1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)MessageType1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("MessageType1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MessageType1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("MessageType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)MessageType1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("MessageType1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MessageType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits MonthlyChargeFormula1TypedView's FieldInfo objects
		/// </summary>
		private void InitMonthlyChargeFormula1TypedViewInfos()
		{
			// Binds MonthlyChargeFormula1FieldIndex to the widest view in the file, thirty-two
			// columns. Most charge options come as a non-nullable Boolean switch followed by one
			// or more nullable amounts.
			AddFieldIndexEnumForElementName(typeof(MonthlyChargeFormula1FieldIndex), "MonthlyChargeFormula1TypedView");

			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.Id, 0, 0, 10);
			// GroupId is a nullable int, so a formula row can exist with no group value stored.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "GroupId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.GroupId, 0, 0, 10);
			// ConstantChargeOn is a non-nullable Boolean, while its paired ConstantChargeAmount is
			// a nullable double. A switch can therefore be on with no amount stored, and readers
			// get the two as separate values.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "ConstantChargeOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.ConstantChargeOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "ConstantChargeAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.ConstantChargeAmount, 0, 0, 15);
			// MeterBasedOn and MeterBasedAmount repeat the switch-and-amount pairing.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "MeterBasedOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.MeterBasedOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "MeterBasedAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.MeterBasedAmount, 0, 0, 15);
			// MeterBasedCalculateForMinOn and its amount form a second pair under the meter-based
			// option, though the registration keeps them as flat columns with no nesting.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "MeterBasedCalculateForMinOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.MeterBasedCalculateForMinOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "MeterBasedCalculateForMinAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.MeterBasedCalculateForMinAmount, 0, 0, 15);
			// FloorBasedOn with FloorBasedAmount is another switch-and-amount pair.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedAmount, 0, 0, 15);
			// The four FloorBasedAmount flags are independent Booleans. Nothing in these calls
			// stops several of them being true at once.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedAmountPerFloor", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedAmountPerFloor, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyFloorCoefficient", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyFloorCoefficient, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyNumberOfPeople", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyNumberOfPeople, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "FloorBasedAmountMultiplyMeter", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.FloorBasedAmountMultiplyMeter, 2, 0, 0);
			// NumberOfPeopleBasedOn and NumberOfPeopleBasedAmount form one more switch-and-amount
			// pair.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedAmount, 0, 0, 15);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedCalculateForMinOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedCalculateForMinOn, 2, 0, 0);
			// The charge amounts in this view are doubles with precision 15, but this minimum is a
			// nullable Int32 with precision 10, so it holds only whole counts.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "NumberOfPeopleBasedCalculateForMinNumber", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.NumberOfPeopleBasedCalculateForMinNumber, 0, 0, 10);
			// UnitPortionOfCostsOn enables the cost-share option, and the two Booleans after it
			// choose its basis.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsOn, 2, 0, 0);
			// BasedOnCurrentMonth and BasedOnPastMonth are two separate Booleans, not one choice,
			// so the view can report both set or neither set.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsBasedOnCurrentMonth", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsBasedOnCurrentMonth, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UnitPortionOfCostsBasedOnPastMonth", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UnitPortionOfCostsBasedOnPastMonth, 2, 0, 0);
			// EmptyUnitsChargeOn switches the empty-unit charge on, and the next two lines give it
			// a constant amount and a per-meter amount, each a nullable double.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "EmptyUnitsChargeOn", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.EmptyUnitsChargeOn, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "EmptyUnitsChargeConstantAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.EmptyUnitsChargeConstantAmount, 0, 0, 15);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "EmptyUnitsChargePerMeterAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.EmptyUnitsChargePerMeterAmount, 0, 0, 15);
			// UseSpecifiedChargeAmountForUnits and AddingUnitCodeToMonthlyChargeAmount are
			// standalone Booleans with no paired amount.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UseSpecifiedChargeAmountForUnits", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UseSpecifiedChargeAmountForUnits, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "AddingUnitCodeToMonthlyChargeAmount", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.AddingUnitCodeToMonthlyChargeAmount, 2, 0, 0);
			// Rounding is the switch and RoundingAmount the nullable double beside it.
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "Rounding", typeof(System.Boolean), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.Rounding, 2, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "RoundingAmount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.RoundingAmount, 0, 0, 15);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormula1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormula1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits MonthlyChargeFormulaUnitAsset1TypedView's FieldInfo objects
		/// </summary>
		private void InitMonthlyChargeFormulaUnitAsset1TypedViewInfos()
		{
			// Binds MonthlyChargeFormulaUnitAsset1FieldIndex to its view ahead of nine columns.
			AddFieldIndexEnumForElementName(typeof(MonthlyChargeFormulaUnitAsset1FieldIndex), "MonthlyChargeFormulaUnitAsset1TypedView");

			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.Id, 0, 0, 10);
			// Amount is a nullable double with precision 15, registered the same way as
			// MoreThanToApply below.
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.Amount, 0, 0, 15);
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "GroupId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.GroupId, 0, 0, 10);
			// GroupId and UnitAssetTypeId are nullable ints, so an asset row can be held with
			// either value missing.
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "UnitAssetTypeId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.UnitAssetTypeId, 0, 0, 10);
			// MoreThanToApply is a nullable double with precision 15. As a double it can hold
			// fractional values, not only whole numbers.
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "MoreThanToApply", typeof(System.Nullable<System.Double>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.MoreThanToApply, 0, 0, 15);
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("MonthlyChargeFormulaUnitAsset1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)MonthlyChargeFormulaUnitAsset1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Inits Note1TypedView's FieldInfo objects
		/// </summary>
		private void InitNote1TypedViewInfos()
		{
			// Binds Note1FieldIndex to "Note1TypedView", the last of the thirteen views registered
			// here, with ten columns.
			AddFieldIndexEnumForElementName(typeof(Note1FieldIndex), "Note1TypedView");

			AddElementFieldInfo("Note1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Note1FieldIndex.Id, 0, 0, 10);
			AddElementFieldInfo("Note1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)Note1FieldIndex.Title, 255, 0, 0);
			// Body takes the long 536870911 max length, while Title above is capped at 255.
			AddElementFieldInfo("Note1TypedView", "Body", typeof(System.String), false, false, true, false,  (int)Note1FieldIndex.Body, 536870911, 0, 0);
			// ShowInStart is a non-nullable Boolean with the usual max length of 2.
			AddElementFieldInfo("Note1TypedView", "ShowInStart", typeof(System.Boolean), false, false, true, false,  (int)Note1FieldIndex.ShowInStart, 2, 0, 0);
			// ReminderDate is a 10-character string date, like the audit dates.
			AddElementFieldInfo("Note1TypedView", "ReminderDate", typeof(System.String), false, false, true, false,  (int)Note1FieldIndex.ReminderDate, 10, 0, 0);
			// ReminderDaysBefore is the only Int16 column in the file, so its precision is 5, the
			// digit count of Int16.MaxValue, 32767. Larger day counts cannot be held in this
			// column.
			AddElementFieldInfo("Note1TypedView", "ReminderDaysBefore", typeof(System.Nullable<System.Int16>), false, false, true, false,  (int)Note1FieldIndex.ReminderDaysBefore, 0, 0, 5);
			AddElementFieldInfo("Note1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Note1FieldIndex.InsertDate, 10, 0, 0);
			AddElementFieldInfo("Note1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Note1FieldIndex.InsertPersonId, 0, 0, 10);
			AddElementFieldInfo("Note1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Note1FieldIndex.UpdateDate, 10, 0, 0);
			AddElementFieldInfo("Note1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false,  (int)Note1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
	}
	#endregion
}
