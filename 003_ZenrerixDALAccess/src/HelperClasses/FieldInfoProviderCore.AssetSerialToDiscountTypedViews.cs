/*
 * Registers the field metadata of fourteen read-only typed views with the LLBLGen Pro
 * FieldInfoProviderBase that this partial class extends. Each private Init method works the same
 * way: it first binds a field-index enum to a view's element name, then adds one
 * AddElementFieldInfo call per column. Each call gives the column's CLR type, four flags, its
 * position taken from the enum, and a maximum length, scale and precision. The methods share no
 * state of their own; everything they register is held by the base class, keyed by the
 * element-name string repeated in every call.
 */
using System;

using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	internal partial class FieldInfoProviderCore: FieldInfoProviderBase
	{
		#region InitClass methods

		/// <summary>Inits AssetSerial1TypedViewInfos</summary>
		private void InitAssetSerial1TypedViewInfos()
		{
			// Binds AssetSerial1FieldIndex to the element name "AssetSerial1TypedView". Every
			// later call in this method repeats that exact string, so the name must be spelled the
			// same way each time for the field to be registered under this view and not under some
			// other name.
			base.AddFieldIndexEnumForElementName(typeof(AssetSerial1FieldIndex), "AssetSerial1TypedView");
			// After the CLR type, the arguments are four flags (primary key, foreign key,
			// read-only, nullable), then the enum position, max length, scale and precision. Here
			// the flags are false, false, true, false: Id is marked read-only and not as a key.
			// For Int32 the length is 0 and the precision is 10, the number of digits in
			// Int32.MaxValue (2147483647).
			base.AddElementFieldInfo("AssetSerial1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)AssetSerial1FieldIndex.Id, 0, 0, 10);
			// AssetId is a Nullable<Int32>, yet its size values match Id exactly (0, 0, 10) and
			// its nullable flag stays false. Only the CLR type differs between the two
			// registrations.
			base.AddElementFieldInfo("AssetSerial1TypedView", "AssetId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)AssetSerial1FieldIndex.AssetId, 0, 0, 10);
			// String fields put the size in the max-length slot (100 characters here) and leave
			// scale and precision at 0, the reverse of the numeric pattern above.
			base.AddElementFieldInfo("AssetSerial1TypedView", "SerialNumber", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.SerialNumber, 100, 0, 0);
			base.AddElementFieldInfo("AssetSerial1TypedView", "AssetNumber", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.AssetNumber, 100, 0, 0);
			// Status is capped at 20 characters, a much tighter limit than the 100 given to the
			// two number fields before it.
			base.AddElementFieldInfo("AssetSerial1TypedView", "Status", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.Status, 20, 0, 0);
			// This is the largest length in the file. Every free-text field uses it: Description
			// here, Note in Call1, and Comment and DivisionDescription in Cost1.
			base.AddElementFieldInfo("AssetSerial1TypedView", "Description", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.Description, 536870911, 0, 0);
			// Dates in these views are registered as String with a 10-character limit, not as
			// DateTime. Code that reads InstallDate gets text, so any date comparison or
			// arithmetic needs a parse first.
			base.AddElementFieldInfo("AssetSerial1TypedView", "InstallDate", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.InstallDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerial1TypedView", "InstallPlace", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.InstallPlace, 255, 0, 0);
			// Int16 fields get precision 5, the number of digits in Int16.MaxValue (32767), with
			// length and scale left at 0.
			base.AddElementFieldInfo("AssetSerial1TypedView", "ServiceAlarmDays", typeof(System.Nullable<System.Int16>), false, false, true, false, (int)AssetSerial1FieldIndex.ServiceAlarmDays, 0, 0, 5);
			// Double fields are registered with precision 15 and scale 0. InitialValue and
			// CurrentValue share this shape, and so does every Double in the other views.
			base.AddElementFieldInfo("AssetSerial1TypedView", "InitialValue", typeof(System.Nullable<System.Double>), false, false, true, false, (int)AssetSerial1FieldIndex.InitialValue, 0, 0, 15);
			base.AddElementFieldInfo("AssetSerial1TypedView", "CurrentValue", typeof(System.Nullable<System.Double>), false, false, true, false, (int)AssetSerial1FieldIndex.CurrentValue, 0, 0, 15);
			base.AddElementFieldInfo("AssetSerial1TypedView", "WarrantyDate", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.WarrantyDate, 10, 0, 0);
			// InsertDate, InsertPersonId, UpdateDate and UpdatePersonId close every method in this
			// file except InitCall1TypedViewInfos. Each time they use the same types and sizes:
			// String length 10 for the dates and Nullable<Int32> precision 10 for the person ids.
			base.AddElementFieldInfo("AssetSerial1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerial1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)AssetSerial1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetSerial1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)AssetSerial1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetSerial1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)AssetSerial1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits AssetType1TypedViewInfos</summary>
		private void InitAssetType1TypedViewInfos()
		{
			// Binds AssetType1FieldIndex to "AssetType1TypedView". The view has eight fields: Id,
			// three 255-character text fields, and the four audit fields.
			base.AddFieldIndexEnumForElementName(typeof(AssetType1FieldIndex), "AssetType1TypedView");
			base.AddElementFieldInfo("AssetType1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)AssetType1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetType1TypedView", "Title", typeof(System.String), false, false, true, false, (int)AssetType1FieldIndex.Title, 255, 0, 0);
			// TopGroup is registered before Group here, while CostKind1 registers them in the
			// opposite order. The order of calls does not fix a field's position, because each
			// call passes its own enum value.
			base.AddElementFieldInfo("AssetType1TypedView", "TopGroup", typeof(System.String), false, false, true, false, (int)AssetType1FieldIndex.TopGroup, 255, 0, 0);
			// A field named Group is allowed because the element field name is an ordinary string
			// argument and the enum member is qualified by its enum type.
			base.AddElementFieldInfo("AssetType1TypedView", "Group", typeof(System.String), false, false, true, false, (int)AssetType1FieldIndex.Group, 255, 0, 0);
			base.AddElementFieldInfo("AssetType1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)AssetType1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetType1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)AssetType1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)AssetType1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetType1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)AssetType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits Call1TypedViewInfos</summary>
		private void InitCall1TypedViewInfos()
		{
			// Call1 is one of the two six-field views in this file, and the only one with no
			// insert/update audit fields. Its last registered field is Note.
			base.AddFieldIndexEnumForElementName(typeof(Call1FieldIndex), "Call1TypedView");
			base.AddElementFieldInfo("Call1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)Call1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Call1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Call1FieldIndex.PersonId, 0, 0, 10);
			// CallDateTime allows 20 characters, twice the 10 given to the plain date fields
			// elsewhere, which leaves room for text beyond the date alone.
			base.AddElementFieldInfo("Call1TypedView", "CallDateTime", typeof(System.String), false, false, true, false, (int)Call1FieldIndex.CallDateTime, 20, 0, 0);
			base.AddElementFieldInfo("Call1TypedView", "Number", typeof(System.String), false, false, true, false, (int)Call1FieldIndex.Number, 20, 0, 0);
			// Every Boolean field in this file is registered with max length 2 and zero scale and
			// precision: Answered, HaveReminder, Mandatory, Paid, Divided, DividedBySystem,
			// IsSystematic and Canceled.
			base.AddElementFieldInfo("Call1TypedView", "Answered", typeof(System.Boolean), false, false, true, false, (int)Call1FieldIndex.Answered, 2, 0, 0);
			// Note shares the very large free-text length used by Description, Comment and
			// DivisionDescription.
			base.AddElementFieldInfo("Call1TypedView", "Note", typeof(System.String), false, false, true, false, (int)Call1FieldIndex.Note, 536870911, 0, 0);
		}
		
		/// <summary>Inits CheckBook1TypedViewInfos</summary>
		private void InitCheckBook1TypedViewInfos()
		{
			// Binds CheckBook1FieldIndex to "CheckBook1TypedView". Title is capped at 150
			// characters, not the 255 used for most titles in this file.
			base.AddFieldIndexEnumForElementName(typeof(CheckBook1FieldIndex), "CheckBook1TypedView");
			base.AddElementFieldInfo("CheckBook1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)CheckBook1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CheckBook1TypedView", "Title", typeof(System.String), false, false, true, false, (int)CheckBook1FieldIndex.Title, 150, 0, 0);
			base.AddElementFieldInfo("CheckBook1TypedView", "AccountId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CheckBook1FieldIndex.AccountId, 0, 0, 10);
			base.AddElementFieldInfo("CheckBook1TypedView", "IssueDate", typeof(System.String), false, false, true, false, (int)CheckBook1FieldIndex.IssueDate, 10, 0, 0);
			// StartNumber and EndNumber are both Nullable<Int32> with precision 10. Nothing in
			// this registration relates one to the other; any ordering rule between them would
			// have to be enforced elsewhere.
			base.AddElementFieldInfo("CheckBook1TypedView", "StartNumber", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CheckBook1FieldIndex.StartNumber, 0, 0, 10);
			base.AddElementFieldInfo("CheckBook1TypedView", "EndNumber", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CheckBook1FieldIndex.EndNumber, 0, 0, 10);
			base.AddElementFieldInfo("CheckBook1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CheckBook1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CheckBook1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CheckBook1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CheckBook1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CheckBook1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CheckBook1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CheckBook1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits CoefficientStage1TypedViewInfos</summary>
		private void InitCoefficientStage1TypedViewInfos()
		{
			// CoefficientStage1 is the only view in this file that registers no Id field; its
			// first field is StageNo.
			base.AddFieldIndexEnumForElementName(typeof(CoefficientStage1FieldIndex), "CoefficientStage1TypedView");
			// StageNo, StageValue and GroupId use non-nullable CLR types (Int16, Double, Int32),
			// unlike most value fields in the file. They keep the usual precisions of 5, 15 and
			// 10.
			base.AddElementFieldInfo("CoefficientStage1TypedView", "StageNo", typeof(System.Int16), false, false, true, false, (int)CoefficientStage1FieldIndex.StageNo, 0, 0, 5);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "StageValue", typeof(System.Double), false, false, true, false, (int)CoefficientStage1FieldIndex.StageValue, 0, 0, 15);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "GroupId", typeof(System.Int32), false, false, true, false, (int)CoefficientStage1FieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CoefficientStage1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CoefficientStage1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CoefficientStage1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CoefficientStage1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CoefficientStage1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits Contract1TypedViewInfos</summary>
		private void InitContract1TypedViewInfos()
		{
			// Binds Contract1FieldIndex to "Contract1TypedView". This view registers sixteen
			// fields, mixing dates as strings, nullable ids, a Boolean, Doubles and Int16 counts.
			base.AddFieldIndexEnumForElementName(typeof(Contract1FieldIndex), "Contract1TypedView");
			base.AddElementFieldInfo("Contract1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)Contract1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Contract1TypedView", "Title", typeof(System.String), false, false, true, false, (int)Contract1FieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("Contract1TypedView", "StartDate", typeof(System.String), false, false, true, false, (int)Contract1FieldIndex.StartDate, 10, 0, 0);
			base.AddElementFieldInfo("Contract1TypedView", "EndDate", typeof(System.String), false, false, true, false, (int)Contract1FieldIndex.EndDate, 10, 0, 0);
			// ContractTypeId, ProjectId and ContractorId are plain Nullable<Int32> values with the
			// foreign-key flag false. The registration records no link from them to any other
			// view.
			base.AddElementFieldInfo("Contract1TypedView", "ContractTypeId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Contract1FieldIndex.ContractTypeId, 0, 0, 10);
			base.AddElementFieldInfo("Contract1TypedView", "ProjectId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Contract1FieldIndex.ProjectId, 0, 0, 10);
			// HaveReminder follows the Boolean shape of 2, 0, 0. ContractType1 registers a field
			// of the same name with the same values.
			base.AddElementFieldInfo("Contract1TypedView", "HaveReminder", typeof(System.Boolean), false, false, true, false, (int)Contract1FieldIndex.HaveReminder, 2, 0, 0);
			base.AddElementFieldInfo("Contract1TypedView", "ContractorId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Contract1FieldIndex.ContractorId, 0, 0, 10);
			// Amount and PaymentsAmount are Doubles with precision 15. No relation between them,
			// or with PaymentsNumber, is expressed in this metadata.
			base.AddElementFieldInfo("Contract1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Contract1FieldIndex.Amount, 0, 0, 15);
			// PaymentsNumber and PeriodicServicesDays are Nullable<Int16> with precision 5, so
			// these views can only hold values up to 32767.
			base.AddElementFieldInfo("Contract1TypedView", "PaymentsNumber", typeof(System.Nullable<System.Int16>), false, false, true, false, (int)Contract1FieldIndex.PaymentsNumber, 0, 0, 5);
			base.AddElementFieldInfo("Contract1TypedView", "PaymentsAmount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Contract1FieldIndex.PaymentsAmount, 0, 0, 15);
			base.AddElementFieldInfo("Contract1TypedView", "PeriodicServicesDays", typeof(System.Nullable<System.Int16>), false, false, true, false, (int)Contract1FieldIndex.PeriodicServicesDays, 0, 0, 5);
			base.AddElementFieldInfo("Contract1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)Contract1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Contract1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Contract1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Contract1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)Contract1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Contract1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Contract1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits ContractPeriodicService1TypedViewInfos</summary>
		private void InitContractPeriodicService1TypedViewInfos()
		{
			// Binds ContractPeriodicService1FieldIndex to "ContractPeriodicService1TypedView". The
			// view combines a 10-character ServiceDate, a free-text Description and a nullable
			// ContractId with the audit fields.
			base.AddFieldIndexEnumForElementName(typeof(ContractPeriodicService1FieldIndex), "ContractPeriodicService1TypedView");
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)ContractPeriodicService1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "ServiceDate", typeof(System.String), false, false, true, false, (int)ContractPeriodicService1FieldIndex.ServiceDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "Description", typeof(System.String), false, false, true, false, (int)ContractPeriodicService1FieldIndex.Description, 536870911, 0, 0);
			// ContractId is registered with the foreign-key flag false, like every field in this
			// file.
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "ContractId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractPeriodicService1FieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)ContractPeriodicService1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractPeriodicService1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)ContractPeriodicService1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractPeriodicService1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractPeriodicService1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits ContractType1TypedViewInfos</summary>
		private void InitContractType1TypedViewInfos()
		{
			// Binds ContractType1FieldIndex to "ContractType1TypedView". Mandatory and
			// HaveReminder are its two Boolean fields.
			base.AddFieldIndexEnumForElementName(typeof(ContractType1FieldIndex), "ContractType1TypedView");
			base.AddElementFieldInfo("ContractType1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)ContractType1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("ContractType1TypedView", "Title", typeof(System.String), false, false, true, false, (int)ContractType1FieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("ContractType1TypedView", "Mandatory", typeof(System.Boolean), false, false, true, false, (int)ContractType1FieldIndex.Mandatory, 2, 0, 0);
			base.AddElementFieldInfo("ContractType1TypedView", "HaveReminder", typeof(System.Boolean), false, false, true, false, (int)ContractType1FieldIndex.HaveReminder, 2, 0, 0);
			// CostKindId is a nullable Int32. A field of the same name and shape appears again in
			// Cost1 and CostPriceRange1.
			base.AddElementFieldInfo("ContractType1TypedView", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractType1FieldIndex.CostKindId, 0, 0, 10);
			base.AddElementFieldInfo("ContractType1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)ContractType1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractType1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractType1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("ContractType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)ContractType1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractType1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)ContractType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits Cost1TypedViewInfos</summary>
		private void InitCost1TypedViewInfos()
		{
			// Cost1 is the largest view here with 27 fields, and the only one whose Id is not
			// registered first: CostKindId comes first and Id seventh. Since each call passes its
			// enum value explicitly, this order does not change any field's position.
			base.AddFieldIndexEnumForElementName(typeof(Cost1FieldIndex), "Cost1TypedView");
			base.AddElementFieldInfo("Cost1TypedView", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.CostKindId, 0, 0, 10);
			base.AddElementFieldInfo("Cost1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Cost1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("Cost1TypedView", "CostDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.CostDate, 10, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "StartDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.StartDate, 10, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "FinishDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.FinishDate, 10, 0, 0);
			// Comment here uses the free-text length. Discount1's Comment is capped at 255, so the
			// same field name has different limits in different views.
			base.AddElementFieldInfo("Cost1TypedView", "Comment", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.Comment, 536870911, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)Cost1FieldIndex.Id, 0, 0, 10);
			// The field name ends in an underscore. Both the string and the enum member
			// Cost1FieldIndex.AccountId_ use that spelling, and they must stay in step if either
			// is renamed.
			base.AddElementFieldInfo("Cost1TypedView", "AccountId_", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.AccountId_, 0, 0, 10);
			// GroupId is a non-nullable Int32 here, while most other id fields in this view are
			// Nullable<Int32>.
			base.AddElementFieldInfo("Cost1TypedView", "GroupId", typeof(System.Int32), false, false, true, false, (int)Cost1FieldIndex.GroupId, 0, 0, 10);
			// GroupUsage is a String of up to 20 characters, stored as text rather than as a
			// number.
			base.AddElementFieldInfo("Cost1TypedView", "GroupUsage", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.GroupUsage, 20, 0, 0);
			// Paid, Divided and DividedBySystem are the view's three Booleans, all with the 2, 0,
			// 0 shape. PaidDate and DivisionDate are 10-character date strings registered next to
			// them.
			base.AddElementFieldInfo("Cost1TypedView", "Paid", typeof(System.Boolean), false, false, true, false, (int)Cost1FieldIndex.Paid, 2, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "PaidDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.PaidDate, 10, 0, 0);
			// MoneyT, Subscription and ConsumptionAmount are nullable Doubles with precision 15,
			// the same numeric shape as Amount.
			base.AddElementFieldInfo("Cost1TypedView", "MoneyT", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Cost1FieldIndex.MoneyT, 0, 0, 15);
			// Contractor is a nullable Int32 with no Id suffix. It has the same shape as
			// ContractorId in Contract1 and CostKind1.
			base.AddElementFieldInfo("Cost1TypedView", "Contractor", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.Contractor, 0, 0, 10);
			base.AddElementFieldInfo("Cost1TypedView", "ProjectId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.ProjectId, 0, 0, 10);
			base.AddElementFieldInfo("Cost1TypedView", "Subscription", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Cost1FieldIndex.Subscription, 0, 0, 15);
			base.AddElementFieldInfo("Cost1TypedView", "ConsumptionAmount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Cost1FieldIndex.ConsumptionAmount, 0, 0, 15);
			// Branch is a String of up to 255 characters.
			base.AddElementFieldInfo("Cost1TypedView", "Branch", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.Branch, 255, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "ContractId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("Cost1TypedView", "Divided", typeof(System.Boolean), false, false, true, false, (int)Cost1FieldIndex.Divided, 2, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "DivisionDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.DivisionDate, 10, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "DividedBySystem", typeof(System.Boolean), false, false, true, false, (int)Cost1FieldIndex.DividedBySystem, 2, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "DivisionDescription", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.DivisionDescription, 536870911, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Cost1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)Cost1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Cost1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Cost1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits CostKind1TypedViewInfos</summary>
		private void InitCostKind1TypedViewInfos()
		{
			// Binds CostKind1FieldIndex to "CostKind1TypedView". Its Title, Group and TopGroup
			// mirror AssetType1, but Group is registered before TopGroup.
			base.AddFieldIndexEnumForElementName(typeof(CostKind1FieldIndex), "CostKind1TypedView");
			base.AddElementFieldInfo("CostKind1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)CostKind1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostKind1TypedView", "Title", typeof(System.String), false, false, true, false, (int)CostKind1FieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("CostKind1TypedView", "Group", typeof(System.String), false, false, true, false, (int)CostKind1FieldIndex.Group, 255, 0, 0);
			base.AddElementFieldInfo("CostKind1TypedView", "TopGroup", typeof(System.String), false, false, true, false, (int)CostKind1FieldIndex.TopGroup, 255, 0, 0);
			// IsSystematic is registered with the 2, 0, 0 Boolean shape here and again in
			// Discount1.
			base.AddElementFieldInfo("CostKind1TypedView", "IsSystematic", typeof(System.Boolean), false, false, true, false, (int)CostKind1FieldIndex.IsSystematic, 2, 0, 0);
			base.AddElementFieldInfo("CostKind1TypedView", "ContractorId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostKind1FieldIndex.ContractorId, 0, 0, 10);
			// ContractorId and CostTypeId are nullable Int32 values. As elsewhere, the foreign-key
			// flag is false.
			base.AddElementFieldInfo("CostKind1TypedView", "CostTypeId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostKind1FieldIndex.CostTypeId, 0, 0, 10);
			base.AddElementFieldInfo("CostKind1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CostKind1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostKind1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostKind1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CostKind1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CostKind1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostKind1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostKind1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits CostPriceRange1TypedViewInfos</summary>
		private void InitCostPriceRange1TypedViewInfos()
		{
			// Binds CostPriceRange1FieldIndex to "CostPriceRange1TypedView". The view holds four
			// nullable Doubles per row: RangeFrom, RangeTo, Amount and SubtractionItem.
			base.AddFieldIndexEnumForElementName(typeof(CostPriceRange1FieldIndex), "CostPriceRange1TypedView");
			base.AddElementFieldInfo("CostPriceRange1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)CostPriceRange1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostPriceRange1FieldIndex.CostKindId, 0, 0, 10);
			// RangeFrom and RangeTo share the Double shape 0, 0, 15. The metadata does not require
			// RangeFrom to be at most RangeTo or either to be non-null.
			base.AddElementFieldInfo("CostPriceRange1TypedView", "RangeFrom", typeof(System.Nullable<System.Double>), false, false, true, false, (int)CostPriceRange1FieldIndex.RangeFrom, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "RangeTo", typeof(System.Nullable<System.Double>), false, false, true, false, (int)CostPriceRange1FieldIndex.RangeTo, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)CostPriceRange1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "SubtractionItem", typeof(System.Nullable<System.Double>), false, false, true, false, (int)CostPriceRange1FieldIndex.SubtractionItem, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CostPriceRange1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostPriceRange1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CostPriceRange1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostPriceRange1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostPriceRange1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits CostType1TypedViewInfos</summary>
		private void InitCostType1TypedViewInfos()
		{
			// CostType1 has six fields, Id, a 255-character Title and the four audit fields,
			// matching Call1 as the smallest views in this file.
			base.AddFieldIndexEnumForElementName(typeof(CostType1FieldIndex), "CostType1TypedView");
			base.AddElementFieldInfo("CostType1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)CostType1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostType1TypedView", "Title", typeof(System.String), false, false, true, false, (int)CostType1FieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("CostType1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CostType1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostType1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostType1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CostType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CostType1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostType1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CostType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits CreditLock1TypedViewInfos</summary>
		private void InitCreditLock1TypedViewInfos()
		{
			// Binds CreditLock1FieldIndex to "CreditLock1TypedView". This view registers fifteen
			// fields, including the only Byte field in the file.
			base.AddFieldIndexEnumForElementName(typeof(CreditLock1FieldIndex), "CreditLock1TypedView");
			base.AddElementFieldInfo("CreditLock1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)CreditLock1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CreditLock1TypedView", "PersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.PersonId, 0, 0, 10);
			// GroupId_ and UnitId_ end in underscores. GroupId_ is a Nullable<Int32>, while
			// UnitId_ is a String of up to 30 characters.
			base.AddElementFieldInfo("CreditLock1TypedView", "GroupId_", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("CreditLock1TypedView", "UnitId_", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.UnitId_, 30, 0, 0);
			base.AddElementFieldInfo("CreditLock1TypedView", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.PersonUnitId, 0, 0, 10);
			// LockType is a Nullable<Byte> with precision 3, the number of digits in 255, which is
			// Byte.MaxValue.
			base.AddElementFieldInfo("CreditLock1TypedView", "LockType", typeof(System.Nullable<System.Byte>), false, false, true, false, (int)CreditLock1FieldIndex.LockType, 0, 0, 3);
			base.AddElementFieldInfo("CreditLock1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)CreditLock1FieldIndex.Amount, 0, 0, 15);
			// LockDate and UnlockDate are 10-character date strings. UnlockReason allows 255
			// characters.
			base.AddElementFieldInfo("CreditLock1TypedView", "LockDate", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.LockDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLock1TypedView", "UnlockDate", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.UnlockDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLock1TypedView", "UnlockReason", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.UnlockReason, 255, 0, 0);
			// UnitIdnew is a Nullable<Int32> registered separately from the string UnitId_. Each
			// has its own enum position, so one cannot stand in for the other.
			base.AddElementFieldInfo("CreditLock1TypedView", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("CreditLock1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLock1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CreditLock1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)CreditLock1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLock1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)CreditLock1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Inits Discount1TypedViewInfos</summary>
		private void InitDiscount1TypedViewInfos()
		{
			// Binds Discount1FieldIndex to "Discount1TypedView". Its fields are an Amount, a
			// 255-character Comment, the Booleans Canceled and IsSystematic, a nullable DuesId,
			// and the audit fields.
			base.AddFieldIndexEnumForElementName(typeof(Discount1FieldIndex), "Discount1TypedView");
			base.AddElementFieldInfo("Discount1TypedView", "Id", typeof(System.Int32), false, false, true, false, (int)Discount1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Discount1TypedView", "Amount", typeof(System.Nullable<System.Double>), false, false, true, false, (int)Discount1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("Discount1TypedView", "Comment", typeof(System.String), false, false, true, false, (int)Discount1FieldIndex.Comment, 255, 0, 0);
			// Canceled uses the Boolean shape 2, 0, 0. Its type is non-nullable System.Boolean, as
			// with every Boolean in this file.
			base.AddElementFieldInfo("Discount1TypedView", "Canceled", typeof(System.Boolean), false, false, true, false, (int)Discount1FieldIndex.Canceled, 2, 0, 0);
			base.AddElementFieldInfo("Discount1TypedView", "IsSystematic", typeof(System.Boolean), false, false, true, false, (int)Discount1FieldIndex.IsSystematic, 2, 0, 0);
			// DuesId is a Nullable<Int32> with precision 10 and the foreign-key flag false.
			base.AddElementFieldInfo("Discount1TypedView", "DuesId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Discount1FieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("Discount1TypedView", "InsertDate", typeof(System.String), false, false, true, false, (int)Discount1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Discount1TypedView", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Discount1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Discount1TypedView", "UpdateDate", typeof(System.String), false, false, true, false, (int)Discount1FieldIndex.UpdateDate, 10, 0, 0);
			// UpdatePersonId closes the last method. Like every field registered in this file, it
			// carries the flags false, false, true, false.
			base.AddElementFieldInfo("Discount1TypedView", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, true, false, (int)Discount1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		#endregion
	}
}
