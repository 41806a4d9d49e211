/*
 * Registers LLBLGen Pro field metadata for fifteen entity elements, one private method per
 * element, inside the partial FieldInfoProviderCore class. Each method first links the element
 * name to its field-index enum with AddFieldIndexEnumForElementName. It then calls
 * AddElementFieldInfo once per field, passing the element and field names, the .NET type, four
 * flags (primary key, foreign key, read-only, nullable), the field's enum index cast to int, and
 * then max length, scale and precision. The methods do not call each other and each one touches
 * only its own element name. All of their results go into the registrations held by
 * FieldInfoProviderBase.
 */
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses {
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		/// <summary>Initializes all DataFieldInfoKeys for the PersonAssetTypeEntity Element</summary>
		private void InitPersonAssetTypeEntityInfos()
		{
			// Links the element name to PersonAssetTypeFieldIndex. Every AddElementFieldInfo call
			// below uses the same "PersonAssetTypeEntity" string, so renaming the element means
			// changing all eight string literals in this method together.
			this.AddFieldIndexEnumForElementName(typeof(PersonAssetTypeFieldIndex), "PersonAssetTypeEntity");
			// The fields are registered alphabetically by name, but each entry's slot comes from
			// the enum value passed as the index argument, not from call order. Reordering these
			// lines therefore changes nothing, while a wrong enum member would attach this
			// metadata to another field. Comment is a nullable string with a maximum length of
			// 255, and it has no precision.
			this.AddElementFieldInfo("PersonAssetTypeEntity", "Comment", typeof(System.String), false, false, false, true, (int)PersonAssetTypeFieldIndex.Comment, 255, 0, 0);
			// The flags true, false, true, false mark Id as the primary key, not a foreign key,
			// read-only and not nullable. Precision 10 is the digit count of Int32.MaxValue,
			// 2147483647, and maxLength is 0 because the type is numeric. The other entities with
			// a single Int32 Id key below use this same pattern.
			this.AddElementFieldInfo("PersonAssetTypeEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PersonAssetTypeFieldIndex.Id, 0, 0, 10);
			// Dates are registered as strings limited to 10 characters rather than as DateTime, so
			// any date text written to this field must fit in ten characters.
			this.AddElementFieldInfo("PersonAssetTypeEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PersonAssetTypeFieldIndex.InsertDate, 10, 0, 0);
			// Nullable<int> goes with a true nullable flag, so a missing value is carried as null
			// rather than 0. Every element in this file except ResidenceStatuEntity registers the
			// same four audit fields: InsertDate, InsertPersonId, UpdateDate and UpdatePersonId.
			this.AddElementFieldInfo("PersonAssetTypeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonAssetTypeFieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("PersonAssetTypeEntity", "Name", typeof(System.String), false, false, false, true, (int)PersonAssetTypeFieldIndex.Name, 255, 0, 0);
			this.AddElementFieldInfo("PersonAssetTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PersonAssetTypeFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonAssetTypeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonAssetTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the PersonRoleEntity Element</summary>
		private void InitPersonRoleEntityInfos()
		{
			// PersonRoleEntity has no Id field of its own. Its identity comes from the two key
			// fields registered below.
			this.AddFieldIndexEnumForElementName(typeof(PersonRoleFieldIndex), "PersonRoleEntity");
			this.AddElementFieldInfo("PersonRoleEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PersonRoleFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonRoleEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonRoleFieldIndex.InsertPersonId, 0, 0, 10);
			// PersonId is flagged as a primary-key field but not as read-only. Together with
			// RoleId it forms a composite key, so a row is identified by the pair, for example
			// PersonId 5 with RoleId 2.
			this.AddElementFieldInfo("PersonRoleEntity", "PersonId", typeof(System.Int32), true, false, false, false, (int)PersonRoleFieldIndex.PersonId, 0, 0, 10);
			// The second half of the composite key. Because it is not read-only, the caller must
			// set both key values before a save; they are not produced the way the read-only Id
			// fields elsewhere appear to be.
			this.AddElementFieldInfo("PersonRoleEntity", "RoleId", typeof(System.Int32), true, false, false, false, (int)PersonRoleFieldIndex.RoleId, 0, 0, 10);
			this.AddElementFieldInfo("PersonRoleEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PersonRoleFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonRoleEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonRoleFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the PersonUnitEntity Element</summary>
		private void InitPersonUnitEntityInfos()
		{
			// PersonUnitEntity registers the most fields in this file after RecMoneyEntity, 17 in
			// all. All 17 index arguments must name members of PersonUnitFieldIndex.
			this.AddFieldIndexEnumForElementName(typeof(PersonUnitFieldIndex), "PersonUnitEntity");
			// Boolean fields are registered as not nullable with maxLength 2, and every bool field
			// in this file follows that same pattern.
			this.AddElementFieldInfo("PersonUnitEntity", "Active", typeof(System.Boolean), false, false, false, false, (int)PersonUnitFieldIndex.Active, 2, 0, 0);
			this.AddElementFieldInfo("PersonUnitEntity", "EndDate", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.EndDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonUnitEntity", "EntryDate", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.EntryDate, 10, 0, 0);
			// The field name string "GroupId_" must match the enum member
			// PersonUnitFieldIndex.GroupId_ character for character, trailing underscore included.
			this.AddElementFieldInfo("PersonUnitEntity", "GroupId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.GroupId_, 0, 0, 10);
			// The single read-only primary key of this element uses the same flag pattern as
			// PersonAssetTypeEntity.Id.
			this.AddElementFieldInfo("PersonUnitEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PersonUnitFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("PersonUnitEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonUnitEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.InsertPersonId, 0, 0, 10);
			// Like Active, IsOwner is a non-nullable bool, so it always holds true or false and
			// never null.
			this.AddElementFieldInfo("PersonUnitEntity", "IsOwner", typeof(System.Boolean), false, false, false, false, (int)PersonUnitFieldIndex.IsOwner, 2, 0, 0);
			this.AddElementFieldInfo("PersonUnitEntity", "OwnerId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.OwnerId, 0, 0, 10);
			this.AddElementFieldInfo("PersonUnitEntity", "PersonCount", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.PersonCount, 0, 0, 10);
			this.AddElementFieldInfo("PersonUnitEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.PersonId, 0, 0, 10);
			// Portion is a nullable Int16, and its precision of 5 is the digit count of
			// Int16.MaxValue, 32767.
			this.AddElementFieldInfo("PersonUnitEntity", "Portion", typeof(System.Nullable<System.Int16>), false, false, false, true, (int)PersonUnitFieldIndex.Portion, 0, 0, 5);
			this.AddElementFieldInfo("PersonUnitEntity", "RealState", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.RealState, 50, 0, 0);
			// Although its name ends in Id, UnitId_ is registered as a string with a maximum
			// length of 255 and not as an integer, so it holds text rather than a numeric key.
			this.AddElementFieldInfo("PersonUnitEntity", "UnitId_", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.UnitId_, 255, 0, 0);
			// UnitIdnew is a nullable Int32 with precision 10, next to the string field UnitId_.
			// Code that reads unit references from this element has to pick the field with the
			// type it expects.
			this.AddElementFieldInfo("PersonUnitEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.UnitIdnew, 0, 0, 10);
			this.AddElementFieldInfo("PersonUnitEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PersonUnitFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("PersonUnitEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonUnitFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the PrePaymentEntity Element</summary>
		private void InitPrePaymentEntityInfos()
		{
			// PrePaymentEntity registers eleven fields against PrePaymentFieldIndex, with Id as
			// its only key field.
			this.AddFieldIndexEnumForElementName(typeof(PrePaymentFieldIndex), "PrePaymentEntity");
			// Money amounts are registered as nullable doubles with precision 15, the number of
			// significant decimal digits a double reliably keeps. An amount with more digits than
			// that may not round-trip exactly.
			this.AddElementFieldInfo("PrePaymentEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PrePaymentFieldIndex.Amount, 0, 0, 15);
			this.AddElementFieldInfo("PrePaymentEntity", "CostId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PrePaymentFieldIndex.CostId, 0, 0, 10);
			this.AddElementFieldInfo("PrePaymentEntity", "Description", typeof(System.String), false, false, false, true, (int)PrePaymentFieldIndex.Description, 255, 0, 0);
			// CostId and DuesId are nullable ints whose foreign-key flag is false. This file marks
			// no field as a foreign key, so these entries do not declare any relation.
			this.AddElementFieldInfo("PrePaymentEntity", "DuesId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PrePaymentFieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("PrePaymentEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PrePaymentFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("PrePaymentEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PrePaymentFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("PrePaymentEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PrePaymentFieldIndex.InsertPersonId, 0, 0, 10);
			// PaymentDate follows the same ten-character string layout as the audit dates, not a
			// DateTime type.
			this.AddElementFieldInfo("PrePaymentEntity", "PaymentDate", typeof(System.String), false, false, false, true, (int)PrePaymentFieldIndex.PaymentDate, 10, 0, 0);
			this.AddElementFieldInfo("PrePaymentEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PrePaymentFieldIndex.PersonId, 0, 0, 10);
			this.AddElementFieldInfo("PrePaymentEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PrePaymentFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("PrePaymentEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PrePaymentFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the ProjectEntity Element</summary>
		private void InitProjectEntityInfos()
		{
			// ProjectEntity registers eleven fields. Its Description field uses a much larger
			// length limit than the 255 used for most text fields.
			this.AddFieldIndexEnumForElementName(typeof(ProjectFieldIndex), "ProjectEntity");
			this.AddElementFieldInfo("ProjectEntity", "Budget", typeof(System.Nullable<System.Double>), false, false, false, true, (int)ProjectFieldIndex.Budget, 0, 0, 15);
			this.AddElementFieldInfo("ProjectEntity", "ConfirmedDate", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.ConfirmedDate, 10, 0, 0);
			// Description allows a maximum length of 536870911, far above the 255 limit of
			// ProjectName, so validation that checks values against maxLength lets much longer
			// text through here.
			this.AddElementFieldInfo("ProjectEntity", "Description", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.Description, 536870911, 0, 0);
			this.AddElementFieldInfo("ProjectEntity", "EndDate", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.EndDate, 10, 0, 0);
			// The key of ProjectEntity follows the same read-only, non-nullable Int32 pattern as
			// the other single Id keys.
			this.AddElementFieldInfo("ProjectEntity", "Id", typeof(System.Int32), true, false, true, false, (int)ProjectFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("ProjectEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ProjectEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ProjectFieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("ProjectEntity", "ProjectName", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.ProjectName, 255, 0, 0);
			// StartDate and EndDate are separate ten-character strings. Because they are strings,
			// comparing them orders them by text and not by date value.
			this.AddElementFieldInfo("ProjectEntity", "StartDate", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.StartDate, 10, 0, 0);
			this.AddElementFieldInfo("ProjectEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)ProjectFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ProjectEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ProjectFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the ReceivedChequeEntity Element</summary>
		private void InitReceivedChequeEntityInfos()
		{
			// ReceivedChequeEntity registers fifteen fields, most of them nullable strings and
			// dates.
			this.AddFieldIndexEnumForElementName(typeof(ReceivedChequeFieldIndex), "ReceivedChequeEntity");
			this.AddElementFieldInfo("ReceivedChequeEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)ReceivedChequeFieldIndex.Amount, 0, 0, 15);
			// Bank, Branch, Number and Owner are all nullable strings capped at 255 characters.
			// Number is text, so it keeps any leading zeros.
			this.AddElementFieldInfo("ReceivedChequeEntity", "Bank", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.Bank, 255, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "Branch", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.Branch, 255, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "ChequeDate", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.ChequeDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "Id", typeof(System.Int32), true, false, true, false, (int)ReceivedChequeFieldIndex.Id, 0, 0, 10);
			// IncId_ keeps its trailing underscore, which must match
			// ReceivedChequeFieldIndex.IncId_ exactly.
			this.AddElementFieldInfo("ReceivedChequeEntity", "IncId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedChequeFieldIndex.IncId_, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedChequeEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedChequeFieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedChequeEntity", "Number", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.Number, 255, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "Owner", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.Owner, 255, 0, 0);
			// RecAmountDate and ReturnBackDate are independent nullable date strings, so either
			// one can be null while the other is set.
			this.AddElementFieldInfo("ReceivedChequeEntity", "RecAmountDate", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.RecAmountDate, 10, 0, 0);
			// RecId_ is a nullable Int32 with precision 10, registered in the same way as IncId_.
			this.AddElementFieldInfo("ReceivedChequeEntity", "RecId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedChequeFieldIndex.RecId_, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedChequeEntity", "ReturnBackDate", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.ReturnBackDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)ReceivedChequeFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedChequeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedChequeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the ReceivedLoanEntity Element</summary>
		private void InitReceivedLoanEntityInfos()
		{
			// ReceivedLoanEntity registers twelve fields, with the same key and audit layout as
			// PrePaymentEntity.
			this.AddFieldIndexEnumForElementName(typeof(ReceivedLoanFieldIndex), "ReceivedLoanEntity");
			this.AddElementFieldInfo("ReceivedLoanEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)ReceivedLoanFieldIndex.Amount, 0, 0, 15);
			this.AddElementFieldInfo("ReceivedLoanEntity", "CostId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedLoanFieldIndex.CostId, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedLoanEntity", "Description", typeof(System.String), false, false, false, true, (int)ReceivedLoanFieldIndex.Description, 255, 0, 0);
			this.AddElementFieldInfo("ReceivedLoanEntity", "DuesId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedLoanFieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedLoanEntity", "Id", typeof(System.Int32), true, false, true, false, (int)ReceivedLoanFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("ReceivedLoanEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)ReceivedLoanFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedLoanEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedLoanFieldIndex.InsertPersonId, 0, 0, 10);
			// LoanDate is stored as a nullable ten-character string.
			this.AddElementFieldInfo("ReceivedLoanEntity", "LoanDate", typeof(System.String), false, false, false, true, (int)ReceivedLoanFieldIndex.LoanDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedLoanEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedLoanFieldIndex.PersonId, 0, 0, 10);
			// ReturnedAmount is nullable, just like Amount. A loan with nothing returned yet can
			// therefore hold null here instead of 0.0, and any arithmetic on it must handle that
			// null.
			this.AddElementFieldInfo("ReceivedLoanEntity", "ReturnedAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)ReceivedLoanFieldIndex.ReturnedAmount, 0, 0, 15);
			this.AddElementFieldInfo("ReceivedLoanEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)ReceivedLoanFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ReceivedLoanEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ReceivedLoanFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RecMoneyEntity Element</summary>
		private void InitRecMoneyEntityInfos()
		{
			// RecMoneyEntity registers 24 fields, the most in this file, and several of them are
			// non-nullable even though they are not keys.
			this.AddFieldIndexEnumForElementName(typeof(RecMoneyFieldIndex), "RecMoneyEntity");
			this.AddElementFieldInfo("RecMoneyEntity", "AccountId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.AccountId, 0, 0, 10);
			// Unlike the Amount fields of the other elements, this Amount is a plain double with a
			// false nullable flag, so every row must carry a value.
			this.AddElementFieldInfo("RecMoneyEntity", "Amount", typeof(System.Double), false, false, false, false, (int)RecMoneyFieldIndex.Amount, 0, 0, 15);
			this.AddElementFieldInfo("RecMoneyEntity", "ChequeId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.ChequeId, 0, 0, 10);
			// Comment uses the same very large length limit as ProjectEntity.Description, and not
			// the 255 used by the Comment fields of PersonAssetTypeEntity.
			this.AddElementFieldInfo("RecMoneyEntity", "Comment", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.Comment, 536870911, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "ExtraPaid", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecMoneyFieldIndex.ExtraPaid, 0, 0, 15);
			// FkUnitId_ is a non-nullable string limited to 30 characters. Its name begins with
			// Fk, yet its foreign-key flag is false like every other field in this file.
			this.AddElementFieldInfo("RecMoneyEntity", "FkUnitId_", typeof(System.String), false, false, false, false, (int)RecMoneyFieldIndex.FkUnitId_, 30, 0, 0);
			// GroupId_ is a required Int32 here, while PersonUnitEntity registers a field with the
			// same name as a nullable Int32. Values copied between the two must handle that null.
			this.AddElementFieldInfo("RecMoneyEntity", "GroupId_", typeof(System.Int32), false, false, false, false, (int)RecMoneyFieldIndex.GroupId_, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyEntity", "Id", typeof(System.Int32), true, false, true, false, (int)RecMoneyFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.InsertPersonId, 0, 0, 10);
			// IsCancel is a required bool. RecMoneyDetailEntity names its matching flag
			// IsCanceled, so the two names differ by their ending.
			this.AddElementFieldInfo("RecMoneyEntity", "IsCancel", typeof(System.Boolean), false, false, false, false, (int)RecMoneyFieldIndex.IsCancel, 2, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "ManualPaymentId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.ManualPaymentId, 0, 0, 10);
			// NewCredit and OldCredit are separate nullable doubles with precision 15. Neither
			// value is derived from the other in this metadata.
			this.AddElementFieldInfo("RecMoneyEntity", "NewCredit", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecMoneyFieldIndex.NewCredit, 0, 0, 15);
			this.AddElementFieldInfo("RecMoneyEntity", "OldCredit", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecMoneyFieldIndex.OldCredit, 0, 0, 15);
			this.AddElementFieldInfo("RecMoneyEntity", "OnlineOrderId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.OnlineOrderId, 0, 0, 10);
			// PayerId is a required Int32, unlike the nullable PersonId fields used by the other
			// elements in this file.
			this.AddElementFieldInfo("RecMoneyEntity", "PayerId", typeof(System.Int32), false, false, false, false, (int)RecMoneyFieldIndex.PayerId, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyEntity", "PayKind", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.PayKind, 50, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "RealReceivedDate", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.RealReceivedDate, 10, 0, 0);
			// RecDate is a string whose nullable flag is false, while RealReceivedDate above it is
			// nullable. That makes RecDate the one date in this element that must always be
			// present.
			this.AddElementFieldInfo("RecMoneyEntity", "RecDate", typeof(System.String), false, false, false, false, (int)RecMoneyFieldIndex.RecDate, 10, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "ReferenceId", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.ReferenceId, 255, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "RemainingDuesAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecMoneyFieldIndex.RemainingDuesAmount, 0, 0, 15);
			// ResidNo is a required Int32 with precision 10. Together with PayerId, GroupId_,
			// RecDate, FkUnitId_, IsCancel and Amount, it is one of seven non-nullable non-key
			// fields in this element.
			this.AddElementFieldInfo("RecMoneyEntity", "ResidNo", typeof(System.Int32), false, false, false, false, (int)RecMoneyFieldIndex.ResidNo, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RecMoneyFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RecMoneyEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RecMoneyDetailEntity Element</summary>
		private void InitRecMoneyDetailEntityInfos()
		{
			// RecMoneyDetailEntity registers fourteen fields against RecMoneyDetailFieldIndex.
			this.AddFieldIndexEnumForElementName(typeof(RecMoneyDetailFieldIndex), "RecMoneyDetailEntity");
			this.AddElementFieldInfo("RecMoneyDetailEntity", "BehalfOf", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.BehalfOf, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "DuesId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "Id", typeof(System.Int32), true, false, true, false, (int)RecMoneyDetailFieldIndex.Id, 0, 0, 10);
			// IncomeId_, MonthlyChargeId_ and OtherExpenseId_ are each nullable ints. A row can
			// leave any of them null because nothing in this metadata requires one of them to be
			// set.
			this.AddElementFieldInfo("RecMoneyDetailEntity", "IncomeId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.IncomeId_, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RecMoneyDetailFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.InsertPersonId, 0, 0, 10);
			// IsCanceled is a non-nullable bool, registered with the same pattern as the other
			// booleans.
			this.AddElementFieldInfo("RecMoneyDetailEntity", "IsCanceled", typeof(System.Boolean), false, false, false, false, (int)RecMoneyDetailFieldIndex.IsCanceled, 2, 0, 0);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "MonthlyChargeId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.MonthlyChargeId_, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "OtherExpenseId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.OtherExpenseId_, 0, 0, 10);
			// PartialAmount is a nullable double with precision 15, and this element registers no
			// other money field.
			this.AddElementFieldInfo("RecMoneyDetailEntity", "PartialAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecMoneyDetailFieldIndex.PartialAmount, 0, 0, 15);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "PayDate", typeof(System.String), false, false, false, true, (int)RecMoneyDetailFieldIndex.PayDate, 10, 0, 0);
			// RecMoneyId is nullable and is not flagged as a foreign key, so a detail row can be
			// stored without it.
			this.AddElementFieldInfo("RecMoneyDetailEntity", "RecMoneyId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.RecMoneyId, 0, 0, 10);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RecMoneyDetailFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RecMoneyDetailEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecMoneyDetailFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RecurringCostEntity Element</summary>
		private void InitRecurringCostEntityInfos()
		{
			// RecurringCostEntity registers fourteen fields, with FromDate and ToDate as its date
			// range.
			this.AddFieldIndexEnumForElementName(typeof(RecurringCostFieldIndex), "RecurringCostEntity");
			this.AddElementFieldInfo("RecurringCostEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecurringCostFieldIndex.Amount, 0, 0, 15);
			// BankAccount_ is a nullable Int32, and its name keeps the trailing underscore that
			// matches the enum member.
			this.AddElementFieldInfo("RecurringCostEntity", "BankAccount_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.BankAccount_, 0, 0, 10);
			// Comment here also uses the large length limit and not 255.
			this.AddElementFieldInfo("RecurringCostEntity", "Comment", typeof(System.String), false, false, false, true, (int)RecurringCostFieldIndex.Comment, 536870911, 0, 0);
			this.AddElementFieldInfo("RecurringCostEntity", "Contractor", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.Contractor, 0, 0, 10);
			this.AddElementFieldInfo("RecurringCostEntity", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.CostKindId, 0, 0, 10);
			// FromDate and ToDate are ten-character strings, and either one may be null.
			this.AddElementFieldInfo("RecurringCostEntity", "FromDate", typeof(System.String), false, false, false, true, (int)RecurringCostFieldIndex.FromDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringCostEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.GroupId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringCostEntity", "Id", typeof(System.Int32), true, false, true, false, (int)RecurringCostFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("RecurringCostEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RecurringCostFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringCostEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringCostEntity", "ProjectId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.ProjectId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringCostEntity", "ToDate", typeof(System.String), false, false, false, true, (int)RecurringCostFieldIndex.ToDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringCostEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RecurringCostFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringCostEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringCostFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RecurringDueEntity Element</summary>
		private void InitRecurringDueEntityInfos()
		{
			// RecurringDueEntity registers fifteen fields and shares its FromDate and ToDate
			// layout with RecurringCostEntity.
			this.AddFieldIndexEnumForElementName(typeof(RecurringDueFieldIndex), "RecurringDueEntity");
			this.AddElementFieldInfo("RecurringDueEntity", "AdditionalTitle", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.AdditionalTitle, 255, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)RecurringDueFieldIndex.Amount, 0, 0, 15);
			// This element spells the field Comments, plural, and caps it at 255 characters. The
			// Comment fields of other elements are singular.
			this.AddElementFieldInfo("RecurringDueEntity", "Comments", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.Comments, 255, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "DuesKindId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.DuesKindId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "FromDate", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.FromDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.GroupId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "Id", typeof(System.Int32), true, false, true, false, (int)RecurringDueFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.PersonId, 0, 0, 10);
			// PersonUnitId and UnitIdnew are both nullable ints, so a due can point at a
			// person-unit row, a unit, both or neither.
			this.AddElementFieldInfo("RecurringDueEntity", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.PersonUnitId, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "ToDate", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.ToDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.UnitIdnew, 0, 0, 10);
			this.AddElementFieldInfo("RecurringDueEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RecurringDueFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RecurringDueEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RecurringDueFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the ResidenceRecordEntity Element</summary>
		private void InitResidenceRecordEntityInfos()
		{
			// ResidenceRecordEntity registers eleven fields, two of them byte-sized.
			this.AddFieldIndexEnumForElementName(typeof(ResidenceRecordFieldIndex), "ResidenceRecordEntity");
			this.AddElementFieldInfo("ResidenceRecordEntity", "ChangeDate", typeof(System.String), false, false, false, true, (int)ResidenceRecordFieldIndex.ChangeDate, 10, 0, 0);
			this.AddElementFieldInfo("ResidenceRecordEntity", "Id", typeof(System.Int32), true, false, true, false, (int)ResidenceRecordFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("ResidenceRecordEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)ResidenceRecordFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ResidenceRecordEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ResidenceRecordFieldIndex.InsertPersonId, 0, 0, 10);
			// PersonCount is a nullable Byte with precision 3, the digit count of Byte.MaxValue,
			// 255. PersonUnitEntity stores its own PersonCount as a nullable Int32, so values
			// above 255 do not fit in this field.
			this.AddElementFieldInfo("ResidenceRecordEntity", "PersonCount", typeof(System.Nullable<System.Byte>), false, false, false, true, (int)ResidenceRecordFieldIndex.PersonCount, 0, 0, 3);
			this.AddElementFieldInfo("ResidenceRecordEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ResidenceRecordFieldIndex.PersonId, 0, 0, 10);
			this.AddElementFieldInfo("ResidenceRecordEntity", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ResidenceRecordFieldIndex.PersonUnitId, 0, 0, 10);
			// StatusId is a nullable Byte with precision 3, the same type and precision as
			// ResidenceStatuEntity.Id, so the two can hold the same range of values.
			this.AddElementFieldInfo("ResidenceRecordEntity", "StatusId", typeof(System.Nullable<System.Byte>), false, false, false, true, (int)ResidenceRecordFieldIndex.StatusId, 0, 0, 3);
			this.AddElementFieldInfo("ResidenceRecordEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ResidenceRecordFieldIndex.UnitIdnew, 0, 0, 10);
			this.AddElementFieldInfo("ResidenceRecordEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)ResidenceRecordFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ResidenceRecordEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)ResidenceRecordFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the ResidenceStatuEntity Element</summary>
		private void InitResidenceStatuEntityInfos()
		{
			// ResidenceStatuEntity has only two fields and, unlike every other element here, no
			// audit fields.
			this.AddFieldIndexEnumForElementName(typeof(ResidenceStatuFieldIndex), "ResidenceStatuEntity");
			// This Byte key is flagged as primary key but not as read-only, so the caller sets its
			// value. Its precision of 3 covers the values 0 to 255.
			this.AddElementFieldInfo("ResidenceStatuEntity", "Id", typeof(System.Byte), true, false, false, false, (int)ResidenceStatuFieldIndex.Id, 0, 0, 3);
			// Status is a nullable string capped at 255 characters.
			this.AddElementFieldInfo("ResidenceStatuEntity", "Status", typeof(System.String), false, false, false, true, (int)ResidenceStatuFieldIndex.Status, 255, 0, 0);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RoleEntity Element</summary>
		private void InitRoleEntityInfos()
		{
			// RoleEntity registers six fields: its Id key, RoleName and the four audit fields.
			this.AddFieldIndexEnumForElementName(typeof(RoleFieldIndex), "RoleEntity");
			this.AddElementFieldInfo("RoleEntity", "Id", typeof(System.Int32), true, false, true, false, (int)RoleFieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("RoleEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RoleFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RoleEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RoleFieldIndex.InsertPersonId, 0, 0, 10);
			// RoleName is nullable, so this metadata does not require a role to have a name.
			this.AddElementFieldInfo("RoleEntity", "RoleName", typeof(System.String), false, false, false, true, (int)RoleFieldIndex.RoleName, 255, 0, 0);
			this.AddElementFieldInfo("RoleEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RoleFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RoleEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RoleFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>Initializes all DataFieldInfoKeys for the RoleSectionAccessEntity Element</summary>
		private void InitRoleSectionAccessEntityInfos()
		{
			// RoleSectionAccessEntity registers ten fields and has no Id field of its own. A
			// composite key of RoleId and SectionId identifies each row.
			this.AddFieldIndexEnumForElementName(typeof(RoleSectionAccessFieldIndex), "RoleSectionAccessEntity");
			// AllowAdd, AllowDelete, AllowEdit and AllowView are four required booleans, so each
			// role and section pair always stores an explicit value for every permission and never
			// null.
			this.AddElementFieldInfo("RoleSectionAccessEntity", "AllowAdd", typeof(System.Boolean), false, false, false, false, (int)RoleSectionAccessFieldIndex.AllowAdd, 2, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "AllowDelete", typeof(System.Boolean), false, false, false, false, (int)RoleSectionAccessFieldIndex.AllowDelete, 2, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "AllowEdit", typeof(System.Boolean), false, false, false, false, (int)RoleSectionAccessFieldIndex.AllowEdit, 2, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "AllowView", typeof(System.Boolean), false, false, false, false, (int)RoleSectionAccessFieldIndex.AllowView, 2, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)RoleSectionAccessFieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RoleSectionAccessFieldIndex.InsertPersonId, 0, 0, 10);
			// RoleId is flagged as a primary-key field and is not read-only, the same as in
			// PersonRoleEntity.
			this.AddElementFieldInfo("RoleSectionAccessEntity", "RoleId", typeof(System.Int32), true, false, false, false, (int)RoleSectionAccessFieldIndex.RoleId, 0, 0, 10);
			// SectionId completes the composite key. Because both parts are writable, the caller
			// must supply both, and a row is identified by the pair, for example RoleId 3 with
			// SectionId 7.
			this.AddElementFieldInfo("RoleSectionAccessEntity", "SectionId", typeof(System.Int32), true, false, false, false, (int)RoleSectionAccessFieldIndex.SectionId, 0, 0, 10);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)RoleSectionAccessFieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("RoleSectionAccessEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)RoleSectionAccessFieldIndex.UpdatePersonId, 0, 0, 10);
		}
	}
}
