/*
 * Registers per-field metadata for eleven entities with the LLBLGen Pro field-info provider base
 * class: message templates and types, monthly charge formulas and their unit-asset rules, notes,
 * penalty dues, profiles, profile assignments and recording-time types, people, and person assets.
 * Each private Init method first ties the entity's field-index enum to its element name and then
 * adds one entry per field. Each entry gives the .NET type, the primary-key, foreign-key,
 * read-only and nullable flags, the enum index, the maximum length, the scale and the precision.
 * The methods share no state other than what the base class stores.
 */
using System;
using System.Data.SqlClient;
using System.Xml.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.EntityClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{

		#region Class Code

		/// <summary>
		/// Describes the ten fields of MessageTemplateEntity. The pattern it sets is repeated by
		/// most entities in this file: an Int32 key marked primary key and read-only, text fields
		/// with length limits, and nullable insert and update audit fields.
		/// </summary>
		private void InitMessageTemplateEntityInfos()
		{
			// Links the MessageTemplateFieldIndex enum to the element name string before any field
			// is added. Each later entry passes a member of this same enum, cast to int, as its
			// field index.
			base.AddFieldIndexEnumForElementName(typeof(MessageTemplateFieldIndex), "MessageTemplateEntity");
			// The flags are, in order, primary key, foreign key, read-only and nullable. This Id
			// is a non-nullable primary key that is read-only. Callers therefore cannot set it
			// through the entity, unlike the keys of PenaltyDueEntity. Precision 10 matches the
			// digit count of Int32.MaxValue, 2,147,483,647.
			base.AddElementFieldInfo("MessageTemplateEntity", "Id", typeof(System.Int32), true, false, true, false, (int)MessageTemplateFieldIndex.Id, 0, 0, 10);
			// Insert and update dates are typed as String with a maximum length of 10, not as
			// DateTime. Filtering or sorting on them is therefore a string comparison, and a value
			// longer than ten characters exceeds the declared length.
			base.AddElementFieldInfo("MessageTemplateEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)MessageTemplateFieldIndex.InsertDate, 10, 0, 0);
			// Nullable<Int32> is paired with the nullable flag set to true. This lets the entity
			// hold no audit person. The length is 0 because length applies only to text. The
			// precision is 10, as for any Int32.
			base.AddElementFieldInfo("MessageTemplateEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MessageTemplateFieldIndex.InsertPersonId, 0, 0, 10);
			// The message body gets the largest length used anywhere in this file. The same value
			// appears on NoteEntity.Body, PenaltyProfileEntity.Description and
			// PersonEntity.Comment. The other text fields here are capped at 255 or less.
			base.AddElementFieldInfo("MessageTemplateEntity", "MessageText", typeof(System.String), false, false, false, true, (int)MessageTemplateFieldIndex.MessageText, 536870911, 0, 0);
			base.AddElementFieldInfo("MessageTemplateEntity", "MessageTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MessageTemplateFieldIndex.MessageTypeId, 0, 0, 10);
			// PatternCode is limited to 50 characters. The Title below allows 255.
			base.AddElementFieldInfo("MessageTemplateEntity", "PatternCode", typeof(System.String), false, false, false, true, (int)MessageTemplateFieldIndex.PatternCode, 50, 0, 0);
			base.AddElementFieldInfo("MessageTemplateEntity", "Title", typeof(System.String), false, false, false, true, (int)MessageTemplateFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("MessageTemplateEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)MessageTemplateFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("MessageTemplateEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MessageTemplateFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes MessageTypeEntity with six fields. It has the same key and audit layout as
		/// MessageTemplateEntity, but its Title is limited to 100 characters instead of 255.
		/// </summary>
		private void InitMessageTypeEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(MessageTypeFieldIndex), "MessageTypeEntity");
			// The key follows the MessageTemplateEntity pattern: a primary key that is read-only
			// and non-nullable.
			base.AddElementFieldInfo("MessageTypeEntity", "Id", typeof(System.Int32), true, false, true, false, (int)MessageTypeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("MessageTypeEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)MessageTypeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("MessageTypeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MessageTypeFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("MessageTypeEntity", "Title", typeof(System.String), false, false, false, true, (int)MessageTypeFieldIndex.Title, 100, 0, 0);
			base.AddElementFieldInfo("MessageTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)MessageTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("MessageTypeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MessageTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes MonthlyChargeFormulaEntity, the largest entity in this file after PersonEntity
		/// and PenaltyProfileEntity. Its fields mostly come in pairs: a non-nullable Boolean
		/// switch, such as MeterBasedOn, and a nullable Double amount, such as MeterBasedAmount.
		/// The metadata records only the types. How the switches govern the amounts is left to the
		/// code that uses these fields.
		/// </summary>
		private void InitMonthlyChargeFormulaEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(MonthlyChargeFormulaFieldIndex), "MonthlyChargeFormulaEntity");
			// Every Boolean field in this file is registered with the nullable flag set to false
			// and a length of 2. An entity value for these fields must therefore be true or false,
			// never null.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "AddingUnitCodeToMonthlyChargeAmount", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.AddingUnitCodeToMonthlyChargeAmount, 2, 0, 0);
			// Double amounts are nullable with precision 15. This matches the roughly fifteen
			// significant decimal digits a double keeps, so an amount such as 1234567.89 stays
			// exact.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "ConstantChargeAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.ConstantChargeAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "ConstantChargeOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.ConstantChargeOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "EmptyUnitsChargeConstantAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeConstantAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "EmptyUnitsChargeOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "EmptyUnitsChargePerMeterAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargePerMeterAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.FloorBasedAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyFloorCoefficient", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyFloorCoefficient, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyMeter", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyMeter, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedAmountMultiplyNumberOfPeople", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyNumberOfPeople, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedAmountPerFloor", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountPerFloor, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "FloorBasedOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.FloorBasedOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.GroupId, 0, 0, 10);
			// Id sits in the middle of the list because the entries are ordered by field name. The
			// index passed to the base class comes from the enum member, not from the call's
			// position. Reordering these calls therefore leaves each field's index unchanged.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "Id", typeof(System.Int32), true, false, true, false, (int)MonthlyChargeFormulaFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "MeterBasedAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.MeterBasedAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "MeterBasedCalculateForMinAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinAmount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "MeterBasedCalculateForMinOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "MeterBasedOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.MeterBasedOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "NumberOfPeopleBasedAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedAmount, 0, 0, 15);
			// This minimum count of people is a nullable Int32 with precision 10. The amounts
			// around it are Doubles with precision 15.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "NumberOfPeopleBasedCalculateForMinNumber", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinNumber, 0, 0, 10);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "NumberOfPeopleBasedCalculateForMinOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "NumberOfPeopleBasedOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedOn, 2, 0, 0);
			// Rounding is a Boolean switch. RoundingAmount below is the nullable Double it pairs
			// with.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "Rounding", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.Rounding, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "RoundingAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.RoundingAmount, 0, 0, 15);
			// The current-month and past-month options are two separate non-nullable Booleans, not
			// one enum-valued field. Nothing in the metadata stops both from being true.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UnitPortionOfCostsBasedOnCurrentMonth", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnCurrentMonth, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UnitPortionOfCostsBasedOnPastMonth", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnPastMonth, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UnitPortionOfCostsOn", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsOn, 2, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaFieldIndex.UpdatePersonId, 0, 0, 10);
			// This is the last field of the entity. It is a non-nullable Boolean like the other
			// switches.
			base.AddElementFieldInfo("MonthlyChargeFormulaEntity", "UseSpecifiedChargeAmountForUnits", typeof(System.Boolean), false, false, false, false, (int)MonthlyChargeFormulaFieldIndex.UseSpecifiedChargeAmountForUnits, 2, 0, 0);
		}
		
		/// <summary>
		/// Describes MonthlyChargeFormulaUnitAssetEntity. It has a nullable Amount and a nullable
		/// MoreThanToApply threshold, both Double with precision 15. It also has nullable GroupId
		/// and UnitAssetTypeId links and the usual key and audit fields.
		/// </summary>
		private void InitMonthlyChargeFormulaUnitAssetEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(MonthlyChargeFormulaUnitAssetFieldIndex), "MonthlyChargeFormulaUnitAssetEntity");
			// Both Double fields here are nullable. A stored row may therefore carry an asset type
			// with no amount or no threshold.
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.GroupId, 0, 0, 10);
			// The key is a read-only, non-nullable primary key, as in the entities above.
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "Id", typeof(System.Int32), true, false, true, false, (int)MonthlyChargeFormulaUnitAssetFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.InsertPersonId, 0, 0, 10);
			// MoreThanToApply uses the same Double type, precision 15 and nullable flag as Amount.
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "MoreThanToApply", typeof(System.Nullable<System.Double>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.MoreThanToApply, 0, 0, 15);
			// UnitAssetTypeId, like GroupId above it, is registered with the foreign-key flag
			// false. The metadata records it as a plain nullable integer.
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "UnitAssetTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.UnitAssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("MonthlyChargeFormulaUnitAssetEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)MonthlyChargeFormulaUnitAssetFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes NoteEntity. It has a large text body, a title, a reminder date held as a
		/// ten-character string, a nullable Int16 count of reminder days, and a non-nullable
		/// Boolean ShowInStart.
		/// </summary>
		private void InitNoteEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(NoteFieldIndex), "NoteEntity");
			// Body shares the largest text length in this file with MessageText, Description and
			// Comment.
			base.AddElementFieldInfo("NoteEntity", "Body", typeof(System.String), false, false, false, true, (int)NoteFieldIndex.Body, 536870911, 0, 0);
			base.AddElementFieldInfo("NoteEntity", "Id", typeof(System.Int32), true, false, true, false, (int)NoteFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("NoteEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)NoteFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("NoteEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)NoteFieldIndex.InsertPersonId, 0, 0, 10);
			// ReminderDate follows the same string date convention as the audit dates. It has a
			// length of 10 and is nullable.
			base.AddElementFieldInfo("NoteEntity", "ReminderDate", typeof(System.String), false, false, false, true, (int)NoteFieldIndex.ReminderDate, 10, 0, 0);
			// Int16 fields use precision 5, the digit count of Int16.MaxValue, 32,767. Larger day
			// counts cannot be stored in this field.
			base.AddElementFieldInfo("NoteEntity", "ReminderDaysBefore", typeof(System.Nullable<System.Int16>), false, false, false, true, (int)NoteFieldIndex.ReminderDaysBefore, 0, 0, 5);
			// ShowInStart cannot be null. A note must be explicitly on or off for it.
			base.AddElementFieldInfo("NoteEntity", "ShowInStart", typeof(System.Boolean), false, false, false, false, (int)NoteFieldIndex.ShowInStart, 2, 0, 0);
			base.AddElementFieldInfo("NoteEntity", "Title", typeof(System.String), false, false, false, true, (int)NoteFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("NoteEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)NoteFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("NoteEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)NoteFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes PenaltyDueEntity. Unlike the other entities here, it has no single Id. DuesId
		/// and PenaltyId are both flagged as primary key, which forms a composite key. The rest of
		/// the fields hold the dues date, the unpaid and partial penalty amounts, and audit data.
		/// </summary>
		private void InitPenaltyDueEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PenaltyDueFieldIndex), "PenaltyDueEntity");
			// The dues date is a nullable string of at most ten characters, like the other dates
			// in this file.
			base.AddElementFieldInfo("PenaltyDueEntity", "DuesDate", typeof(System.String), false, false, false, true, (int)PenaltyDueFieldIndex.DuesDate, 10, 0, 0);
			// First part of the composite key. Its read-only flag is false, so callers set it
			// through the entity. It is non-nullable, so a row cannot be described without it.
			base.AddElementFieldInfo("PenaltyDueEntity", "DuesId", typeof(System.Int32), true, false, false, false, (int)PenaltyDueFieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyDueEntity", "DuesNotPaidAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyDueFieldIndex.DuesNotPaidAmount, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyDueEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PenaltyDueFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyDueEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyDueFieldIndex.InsertPersonId, 0, 0, 10);
			// The partial penalty amount and the unpaid amount above are both nullable Doubles
			// with precision 15.
			base.AddElementFieldInfo("PenaltyDueEntity", "PartialPenaltyAmount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyDueFieldIndex.PartialPenaltyAmount, 0, 0, 15);
			// Second part of the composite key. It is also caller-set and non-nullable, and it is
			// not flagged as a foreign key. Two rows with the same DuesId and PenaltyId would
			// share one key.
			base.AddElementFieldInfo("PenaltyDueEntity", "PenaltyId", typeof(System.Int32), true, false, false, false, (int)PenaltyDueFieldIndex.PenaltyId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyDueEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PenaltyDueFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyDueEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyDueFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes PenaltyProfileEntity. Most of its settings come in pairs: a nullable value and
		/// a non-nullable Boolean switch ending in On, as with Amount and AmountOn or ValidDateTo
		/// and ValidDateToOn. The metadata stores the two parts independently, so a value may be
		/// present while its switch is false.
		/// </summary>
		private void InitPenaltyProfileEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PenaltyProfileFieldIndex), "PenaltyProfileEntity");
			// Active is a plain non-nullable Boolean, with no paired value.
			base.AddElementFieldInfo("PenaltyProfileEntity", "Active", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.Active, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "AfterSpecifiedDeadline", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.AfterSpecifiedDeadline, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyProfileFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyProfileEntity", "AmountOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.AmountOn, 2, 0, 0);
			// Description gets the largest text length in this file, the same as NoteEntity.Body.
			base.AddElementFieldInfo("PenaltyProfileEntity", "Description", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.Description, 536870911, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PenaltyProfileFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileEntity", "MaxForEndOfMonthOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.MaxForEndOfMonthOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "MaxForEndOfYearOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.MaxForEndOfYearOn, 2, 0, 0);
			// MonthlyOrDaily holds at most one character. This is the only length-1 text field
			// here, and it is nullable.
			base.AddElementFieldInfo("PenaltyProfileEntity", "MonthlyOrDaily", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.MonthlyOrDaily, 1, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "NopenaltyForEmptyUnits", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.NopenaltyForEmptyUnits, 2, 0, 0);
			// NumberOfOccurrence and PaymentDeadlineDays are nullable Int16 fields with precision
			// 5. Their largest storable value is 32,767.
			base.AddElementFieldInfo("PenaltyProfileEntity", "NumberOfOccurrence", typeof(System.Nullable<System.Int16>), false, false, false, true, (int)PenaltyProfileFieldIndex.NumberOfOccurrence, 0, 0, 5);
			base.AddElementFieldInfo("PenaltyProfileEntity", "NumberOfOccurrenceOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.NumberOfOccurrenceOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "OnlyForLastDues", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.OnlyForLastDues, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "PaymentDeadlineDays", typeof(System.Nullable<System.Int16>), false, false, false, true, (int)PenaltyProfileFieldIndex.PaymentDeadlineDays, 0, 0, 5);
			// Percent is the only Single in this file. Its precision of 7 matches the roughly
			// seven significant decimal digits a float keeps, compared with 15 for the Double
			// amounts.
			base.AddElementFieldInfo("PenaltyProfileEntity", "Percent", typeof(System.Nullable<System.Single>), false, false, false, true, (int)PenaltyProfileFieldIndex.Percent, 0, 0, 7);
			base.AddElementFieldInfo("PenaltyProfileEntity", "PercentOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.PercentOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "Title", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.Title, 255, 0, 0);
			// TotalDuesFrom and TotalDuesTo, and ValidAmountFrom and ValidAmountTo below, are
			// separate nullable Doubles, each with its own On switch. No field here enforces that
			// the From value is below the To value.
			base.AddElementFieldInfo("PenaltyProfileEntity", "TotalDuesFrom", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyProfileFieldIndex.TotalDuesFrom, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyProfileEntity", "TotalDuesFromOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.TotalDuesFromOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "TotalDuesTo", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyProfileFieldIndex.TotalDuesTo, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyProfileEntity", "TotalDuesToOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.TotalDuesToOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileFieldIndex.UpdatePersonId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidAmountFrom", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyProfileFieldIndex.ValidAmountFrom, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidAmountFromOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.ValidAmountFromOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidAmountTo", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PenaltyProfileFieldIndex.ValidAmountTo, 0, 0, 15);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidAmountToOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.ValidAmountToOn, 2, 0, 0);
			// The validity dates are ten-character strings. Range checks against them compare
			// text, so they order correctly only if every stored value uses the same fixed-width
			// form.
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidDateFrom", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.ValidDateFrom, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidDateFromOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.ValidDateFromOn, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidDateTo", typeof(System.String), false, false, false, true, (int)PenaltyProfileFieldIndex.ValidDateTo, 10, 0, 0);
			// This is the last switch of the profile. Like every other On field, it is
			// non-nullable.
			base.AddElementFieldInfo("PenaltyProfileEntity", "ValidDateToOn", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileFieldIndex.ValidDateToOn, 2, 0, 0);
		}
		
		/// <summary>
		/// Describes PenaltyProfileForDuesTypeAndKindInGroupEntity. Each row links a
		/// PenaltyProfileId to a DuesTypeId, a DuesKindId and a GroupId, and carries a non-nullable
		/// Active switch. Every link is a nullable Int32 with the foreign-key flag false. The
		/// metadata itself therefore allows a row with any or all links left empty.
		/// </summary>
		private void InitPenaltyProfileForDuesTypeAndKindInGroupEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PenaltyProfileForDuesTypeAndKindInGroupFieldIndex), "PenaltyProfileForDuesTypeAndKindInGroupEntity");
			// Active must be true or false on every assignment row.
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "Active", typeof(System.Boolean), false, false, false, false, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.Active, 2, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "DuesKindId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.DuesKindId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "DuesTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.DuesTypeId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.InsertPersonId, 0, 0, 10);
			// PenaltyProfileId is nullable here, even though the row's purpose is to reference a
			// profile.
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "PenaltyProfileId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.PenaltyProfileId, 0, 0, 10);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("PenaltyProfileForDuesTypeAndKindInGroupEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes PenaltyRecordingTimeTypeEntity. It is a two-field lookup with a Byte key and a
		/// title of at most 50 characters.
		/// </summary>
		private void InitPenaltyRecordingTimeTypeEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PenaltyRecordingTimeTypeFieldIndex), "PenaltyRecordingTimeTypeEntity");
			// The key is a Byte with precision 3, since Byte.MaxValue is 255, which has three
			// digits. At most 256 distinct ids, 0 through 255, fit. Its read-only flag is false,
			// so unlike the Int32 Ids above, the caller supplies the value.
			base.AddElementFieldInfo("PenaltyRecordingTimeTypeEntity", "Id", typeof(System.Byte), true, false, false, false, (int)PenaltyRecordingTimeTypeFieldIndex.Id, 0, 0, 3);
			// Title is nullable, so a lookup row may exist with only its key.
			base.AddElementFieldInfo("PenaltyRecordingTimeTypeEntity", "Title", typeof(System.String), false, false, false, true, (int)PenaltyRecordingTimeTypeFieldIndex.Title, 50, 0, 0);
		}
		
		/// <summary>
		/// Describes PersonEntity, the largest registration in this file. It holds identity,
		/// contact, contract, credit, login and audit fields. Several field names end in an
		/// underscore. They are registered with that underscore exactly as written, matching the
		/// PersonFieldIndex members cast beside them.
		/// </summary>
		private void InitPersonEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PersonFieldIndex), "PersonEntity");
			// Active_ and IsOwner_ are the only non-nullable fields of PersonEntity apart from Id.
			// Each person must carry explicit true or false values for them.
			base.AddElementFieldInfo("PersonEntity", "Active_", typeof(System.Boolean), false, false, false, false, (int)PersonFieldIndex.Active_, 2, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "BankAccount", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.BankAccount, 255, 0, 0);
			// CodeMelli is a nullable string limited to 10 characters.
			base.AddElementFieldInfo("PersonEntity", "CodeMelli", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.CodeMelli, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "Comment", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Comment, 536870911, 0, 0);
			// The contract start and end dates use the ten-character string date convention.
			// EntryDate_ and EndDate_ below use it too.
			base.AddElementFieldInfo("PersonEntity", "ContractEndDate", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.ContractEndDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "ContractStartDate", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.ContractStartDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "CountPerson_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonFieldIndex.CountPerson_, 0, 0, 10);
			// Credit and InitialCredit are separate nullable Doubles with precision 15. The
			// metadata does not relate one to the other.
			base.AddElementFieldInfo("PersonEntity", "Credit", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PersonFieldIndex.Credit, 0, 0, 15);
			base.AddElementFieldInfo("PersonEntity", "Email", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Email, 50, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "EmergencyAddress", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.EmergencyAddress, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "EmergencyMobile", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.EmergencyMobile, 20, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "EmergencyPhone", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.EmergencyPhone, 20, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "EndDate_", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.EndDate_, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "EntryDate_", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.EntryDate_, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "GroupId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonFieldIndex.GroupId_, 0, 0, 10);
			// The person key follows the common pattern: a primary key that is read-only and
			// non-nullable.
			base.AddElementFieldInfo("PersonEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PersonFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("PersonEntity", "InitialCredit", typeof(System.Nullable<System.Double>), false, false, false, true, (int)PersonFieldIndex.InitialCredit, 0, 0, 15);
			base.AddElementFieldInfo("PersonEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("PersonEntity", "IsOwner_", typeof(System.Boolean), false, false, false, false, (int)PersonFieldIndex.IsOwner_, 2, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "Job", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Job, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "MalekLivingAddress", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.MalekLivingAddress, 255, 0, 0);
			// Mobile1 is limited to 255 characters, while Mobile2, Phone and the emergency numbers
			// are limited to 20.
			base.AddElementFieldInfo("PersonEntity", "Mobile1", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Mobile1, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "Mobile2", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Mobile2, 20, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "Name", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Name, 255, 0, 0);
			// OwnerId_ and GroupId_ are nullable Int32 fields that are not flagged as foreign
			// keys. UnitId_ below is a text field of up to 255 characters, not an integer.
			base.AddElementFieldInfo("PersonEntity", "OwnerId_", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonFieldIndex.OwnerId_, 0, 0, 10);
			// Password is registered like any other nullable text field of up to 255 characters.
			base.AddElementFieldInfo("PersonEntity", "Password", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Password, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "PersonCode", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.PersonCode, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "Phone", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.Phone, 20, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "RealState_", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.RealState_, 50, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "UnitId_", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.UnitId_, 255, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonFieldIndex.UpdatePersonId, 0, 0, 10);
			// UserName is the last field of the entity. It is a nullable string of up to 255
			// characters.
			base.AddElementFieldInfo("PersonEntity", "UserName", typeof(System.String), false, false, false, true, (int)PersonFieldIndex.UserName, 255, 0, 0);
		}
		
		/// <summary>
		/// Describes PersonAssetEntity. Each asset row has a nullable AssetTypeId, a comment, a
		/// required Number string, a required PersonUnitId integer, and the usual key and audit
		/// fields.
		/// </summary>
		private void InitPersonAssetEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(PersonAssetFieldIndex), "PersonAssetEntity");
			// AssetTypeId is nullable and not flagged as a foreign key, as with the other link
			// fields in this file.
			base.AddElementFieldInfo("PersonAssetEntity", "AssetTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonAssetFieldIndex.AssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("PersonAssetEntity", "Comment", typeof(System.String), false, false, false, true, (int)PersonAssetFieldIndex.Comment, 255, 0, 0);
			base.AddElementFieldInfo("PersonAssetEntity", "Id", typeof(System.Int32), true, false, true, false, (int)PersonAssetFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("PersonAssetEntity", "InsertDate", typeof(System.String), false, false, false, true, (int)PersonAssetFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonAssetEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonAssetFieldIndex.InsertPersonId, 0, 0, 10);
			// Number is one of the few text fields here with the nullable flag false. An asset row
			// must carry a value of up to 255 characters for it.
			base.AddElementFieldInfo("PersonAssetEntity", "Number", typeof(System.String), false, false, false, false, (int)PersonAssetFieldIndex.Number, 255, 0, 0);
			// PersonUnitId is a non-nullable Int32, so every asset must name a unit. It is not
			// flagged as a foreign key, so the metadata itself does not tie it to another entity.
			base.AddElementFieldInfo("PersonAssetEntity", "PersonUnitId", typeof(System.Int32), false, false, false, false, (int)PersonAssetFieldIndex.PersonUnitId, 0, 0, 10);
			base.AddElementFieldInfo("PersonAssetEntity", "UpdateDate", typeof(System.String), false, false, false, true, (int)PersonAssetFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("PersonAssetEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true, (int)PersonAssetFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		#endregion
	}
}
