/*
 * Registers field metadata for ten entities and five typed views in the lookup table held by the
 * LLBLGen Pro FieldInfoProviderBase. Each method first links a field-index enum to an element
 * name. It then adds one entry per field with the .NET type, the key, read-only and nullable
 * flags, the enum index, a maximum length, a scale and a precision. The methods keep no state of
 * their own; every entry goes into the base-class table, keyed by the element name string. In the
 * entities, only Id is marked as primary key and read-only, while every typed-view field is
 * read-only and none is flagged nullable.
 */
namespace Zenrerix.DALAccess.HelperClasses {
	using System;

	using SD.LLBLGen.Pro.ORMSupportClasses;



	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity SectionEntity</summary>
		private void InitSectionEntityInfos()
		{
			// The enum passed here is the one whose members are cast on the following lines. The
			// string must match the first argument of each of those calls, because entries are
			// keyed by that name; a misspelled name would file the fields under a separate
			// element.
			base.AddFieldIndexEnumForElementName(typeof(SectionFieldIndex), "SectionEntity");
			// The arguments after the type are, in order: primary key, foreign key, read-only,
			// nullable, field index, maximum length, scale and precision. Id is the only key in
			// this entity, and it is read-only and non-nullable. It has length 0 and precision 10,
			// which is the digit count of Int32.MaxValue (2147483647).
			base.AddElementFieldInfo("SectionEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)SectionFieldIndex.Id, 0, 0, 10);
			// InsertDate is held as a string, not a DateTime, and is capped at 10 characters.
			// Numeric fields use length 0 and carry a precision instead, while string fields carry
			// a length and use precision 0.
			base.AddElementFieldInfo("SectionEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)SectionFieldIndex.InsertDate, 10, 0, 0);
			// The nullable flag follows the CLR type in the entity blocks: Nullable<Int32> goes
			// with true and plain Int32 with false. Changing one without the other leaves the two
			// out of agreement.
			base.AddElementFieldInfo("SectionEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SectionFieldIndex.InsertPersonId, 0, 0, 10);
			// Name gets a 50-character cap and is flagged nullable.
			base.AddElementFieldInfo("SectionEntity", "Name", typeof(System.String), false, false, false, true,  (int)SectionFieldIndex.Name, 50, 0, 0);
			base.AddElementFieldInfo("SectionEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)SectionFieldIndex.UpdateDate, 10, 0, 0);
			// UpdatePersonId has the same shape as InsertPersonId: a nullable Int32 with precision
			// 10 and no length. InsertDate, InsertPersonId, UpdateDate and UpdatePersonId appear
			// together in every element of this file except SmslogEntity.
			base.AddElementFieldInfo("SectionEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SectionFieldIndex.UpdatePersonId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity SettingEntity</summary>
		private void InitSettingEntityInfos()
		{
			// Setting fields are added alphabetically, which puts GroupId_ before Id. The position
			// of a call does not set the field's index, because the index argument is taken from
			// SettingFieldIndex.
			base.AddFieldIndexEnumForElementName(typeof(SettingFieldIndex), "SettingEntity");
			// GroupId_ is a plain non-nullable Int32 with the foreign-key flag false. That flag is
			// false on every field registered in this file, including those whose names end in Id.
			base.AddElementFieldInfo("SettingEntity", "GroupId_", typeof(System.Int32), false, false, false, false,  (int)SettingFieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("SettingEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)SettingFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("SettingEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)SettingFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("SettingEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SettingFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("SettingEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)SettingFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("SettingEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SettingFieldIndex.UpdatePersonId, 0, 0, 10);
			// Variable and Vvalue are flagged non-nullable, unlike the audit strings above them.
			// Variable is capped at 100 characters.
			base.AddElementFieldInfo("SettingEntity", "Variable", typeof(System.String), false, false, false, false,  (int)SettingFieldIndex.Variable, 100, 0, 0);
			// Vvalue gets a maximum length of 536870911, far beyond the 100 allowed for Variable.
			// The same value is used for SmslogEntity.Body, SmslogEntity.ErrorText and
			// Asset1TypedView.Description.
			base.AddElementFieldInfo("SettingEntity", "Vvalue", typeof(System.String), false, false, false, false,  (int)SettingFieldIndex.Vvalue, 536870911, 0, 0);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity SmslogEntity</summary>
		private void InitSmslogEntityInfos()
		{
			// SmslogEntity has no InsertDate, InsertPersonId, UpdateDate or UpdatePersonId
			// entries. Its only string timestamps are CreateDateTime and SentDateTime.
			base.AddFieldIndexEnumForElementName(typeof(SmslogFieldIndex), "SmslogEntity");
			// AttemptCount and Status are nullable Int32 with precision 10 and no length, the same
			// shape as the person ids used elsewhere.
			base.AddElementFieldInfo("SmslogEntity", "AttemptCount", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SmslogFieldIndex.AttemptCount, 0, 0, 10);
			base.AddElementFieldInfo("SmslogEntity", "Body", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.Body, 536870911, 0, 0);
			// CreateDateTime and SentDateTime are strings capped at 20 characters, twice the 10
			// used for the InsertDate and UpdateDate strings elsewhere.
			base.AddElementFieldInfo("SmslogEntity", "CreateDateTime", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.CreateDateTime, 20, 0, 0);
			base.AddElementFieldInfo("SmslogEntity", "ErrorText", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.ErrorText, 536870911, 0, 0);
			// Because fields are listed alphabetically, the Id key sits in the middle of this
			// block. Only this line in SmslogEntity sets the primary-key and read-only flags.
			base.AddElementFieldInfo("SmslogEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)SmslogFieldIndex.Id, 0, 0, 10);
			// Mobile is limited to 15 characters and SmsKey, further down, to 50; both are flagged
			// nullable.
			base.AddElementFieldInfo("SmslogEntity", "Mobile", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.Mobile, 15, 0, 0);
			base.AddElementFieldInfo("SmslogEntity", "SentDateTime", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.SentDateTime, 20, 0, 0);
			base.AddElementFieldInfo("SmslogEntity", "SmsKey", typeof(System.String), false, false, false, true,  (int)SmslogFieldIndex.SmsKey, 50, 0, 0);
			base.AddElementFieldInfo("SmslogEntity", "Status", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SmslogFieldIndex.Status, 0, 0, 10);
			base.AddElementFieldInfo("SmslogEntity", "UserId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)SmslogFieldIndex.UserId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity UnitEntity</summary>
		private void InitUnitEntityInfos()
		{
			// UnitEntity is the largest block in this file, with 27 fields registered from
			// UnitFieldIndex in alphabetical order of their names.
			base.AddFieldIndexEnumForElementName(typeof(UnitFieldIndex), "UnitEntity");
			// DefaultChargeAmount is a nullable Double with precision 15 and length 0, the pattern
			// used for every Double field in this file.
			base.AddElementFieldInfo("UnitEntity", "DefaultChargeAmount", typeof(Nullable<System.Double>), false, false, false, true,  (int)UnitFieldIndex.DefaultChargeAmount, 0, 0, 15);
			base.AddElementFieldInfo("UnitEntity", "Description", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.Description, 255, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "ElectricityBillingId", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.ElectricityBillingId, 20, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "GasBillingId", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.GasBillingId, 20, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "GeoPlace", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.GeoPlace, 50, 0, 0);
			// GroupId is one of five non-nullable fields in UnitEntity. The others are Id,
			// IsEmpty, NoCharge and UnitName; every other Unit field is flagged nullable.
			base.AddElementFieldInfo("UnitEntity", "GroupId", typeof(System.Int32), false, false, false, false,  (int)UnitFieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("UnitEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)UnitFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("UnitEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitFieldIndex.InsertPersonId, 0, 0, 10);
			// Boolean fields here and in every other element get a maximum length of 2 with scale
			// and precision 0. Int32 fields, by contrast, get length 0 and precision 10.
			base.AddElementFieldInfo("UnitEntity", "IsEmpty", typeof(System.Boolean), false, false, false, false,  (int)UnitFieldIndex.IsEmpty, 2, 0, 0);
			// Metraj is a nullable Single with precision 7, the number of significant decimal
			// digits a Single holds, compared with 15 for Double.
			base.AddElementFieldInfo("UnitEntity", "Metraj", typeof(Nullable<System.Single>), false, false, false, true,  (int)UnitFieldIndex.Metraj, 0, 0, 7);
			base.AddElementFieldInfo("UnitEntity", "NoCharge", typeof(System.Boolean), false, false, false, false,  (int)UnitFieldIndex.NoCharge, 2, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "OwnerPaymentCode", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.OwnerPaymentCode, 255, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "PhoneBillingId", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.PhoneBillingId, 20, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "PostalCode", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.PostalCode, 10, 0, 0);
			// RoomCount is registered as a string of up to 2 characters rather than as a number.
			// Sorting or arithmetic on it therefore works on text unless the value is converted
			// first.
			base.AddElementFieldInfo("UnitEntity", "RoomCount", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.RoomCount, 2, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "SerialofElectricCounter", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.SerialofElectricCounter, 50, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "SerialofGasCounter", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.SerialofGasCounter, 50, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "SerialofWaterCounter", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.SerialofWaterCounter, 50, 0, 0);
			// Stage is a nullable Int16 with precision 5, the digit count of Int16.MaxValue
			// (32767).
			base.AddElementFieldInfo("UnitEntity", "Stage", typeof(Nullable<System.Int16>), false, false, false, true,  (int)UnitFieldIndex.Stage, 0, 0, 5);
			base.AddElementFieldInfo("UnitEntity", "Tel", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.Tel, 100, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "TenantPaymentCode", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.TenantPaymentCode, 255, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "UnitCode", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitFieldIndex.UnitCode, 0, 0, 10);
			// UnitName is non-nullable and limited to 30 characters, shorter than the 255 allowed
			// for Description, OwnerPaymentCode and TenantPaymentCode.
			base.AddElementFieldInfo("UnitEntity", "UnitName", typeof(System.String), false, false, false, false,  (int)UnitFieldIndex.UnitName, 30, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitFieldIndex.UpdatePersonId, 0, 0, 10);
			base.AddElementFieldInfo("UnitEntity", "WaterBillingId", typeof(System.String), false, false, false, true,  (int)UnitFieldIndex.WaterBillingId, 20, 0, 0);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity UnitAssetEntity</summary>
		private void InitUnitAssetEntityInfos()
		{
			// This block follows the same two steps: register the enum, then make one
			// AddElementFieldInfo call per field with the entity name repeated verbatim.
			base.AddFieldIndexEnumForElementName(typeof(UnitAssetFieldIndex), "UnitAssetEntity");
			base.AddElementFieldInfo("UnitAssetEntity", "Amount", typeof(Nullable<System.Double>), false, false, false, true,  (int)UnitAssetFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("UnitAssetEntity", "AssetTypeId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetFieldIndex.AssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetEntity", "Comment", typeof(System.String), false, false, false, true,  (int)UnitAssetFieldIndex.Comment, 255, 0, 0);
			// The field name string is spelled exactly like the UnitAssetFieldIndex member,
			// trailing underscore included, as on every line of this file.
			base.AddElementFieldInfo("UnitAssetEntity", "GroupId_", typeof(System.Int32), false, false, false, false,  (int)UnitAssetFieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)UnitAssetFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)UnitAssetFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetFieldIndex.InsertPersonId, 0, 0, 10);
			// Number and UnitId_ are the two non-nullable strings of this entity, each up to 255
			// characters.
			base.AddElementFieldInfo("UnitAssetEntity", "Number", typeof(System.String), false, false, false, false,  (int)UnitAssetFieldIndex.Number, 255, 0, 0);
			// UnitId_ is a string, while UnitIdnew below is a nullable Int32. Both are registered,
			// so code that reads either field has to use the matching type.
			base.AddElementFieldInfo("UnitAssetEntity", "UnitId_", typeof(System.String), false, false, false, false,  (int)UnitAssetFieldIndex.UnitId_, 255, 0, 0);
			base.AddElementFieldInfo("UnitAssetEntity", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetFieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)UnitAssetFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetFieldIndex.UpdatePersonId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity UnitAssetChargeDetailEntity</summary>
		private void InitUnitAssetChargeDetailEntityInfos()
		{
			// This entity mixes required and optional numbers. UnitAmount and UnitAssetTypeId are
			// flagged non-nullable, while Count, TotalAmount, DaysNumber and the ids are nullable.
			base.AddFieldIndexEnumForElementName(typeof(UnitAssetChargeDetailFieldIndex), "UnitAssetChargeDetailEntity");
			// ChargeDate is a nullable string capped at 7 characters, shorter than the 10 allowed
			// for InsertDate and UpdateDate in the same entity.
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "ChargeDate", typeof(System.String), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.ChargeDate, 7, 0, 0);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "Count", typeof(Nullable<System.Double>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.Count, 0, 0, 15);
			// DaysNumber is a nullable Int16, so its precision is 5 rather than the 10 used for
			// Int32 fields.
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "DaysNumber", typeof(Nullable<System.Int16>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.DaysNumber, 0, 0, 5);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "DuesId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)UnitAssetChargeDetailFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "PersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "TotalAmount", typeof(Nullable<System.Double>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.TotalAmount, 0, 0, 15);
			// UnitAmount is a plain Double flagged non-nullable, unlike the nullable Count and
			// TotalAmount. All three get precision 15 and length 0.
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "UnitAmount", typeof(System.Double), false, false, false, false,  (int)UnitAssetChargeDetailFieldIndex.UnitAmount, 0, 0, 15);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "UnitAssetTypeId", typeof(System.Int32), false, false, false, false,  (int)UnitAssetChargeDetailFieldIndex.UnitAssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetChargeDetailEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetChargeDetailFieldIndex.UpdatePersonId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity UnitAssetTypeEntity</summary>
		private void InitUnitAssetTypeEntityInfos()
		{
			// UnitAssetTypeEntity registers eight fields, and all of them except Id are flagged
			// nullable.
			base.AddFieldIndexEnumForElementName(typeof(UnitAssetTypeFieldIndex), "UnitAssetTypeEntity");
			base.AddElementFieldInfo("UnitAssetTypeEntity", "Comment", typeof(System.String), false, false, false, true,  (int)UnitAssetTypeFieldIndex.Comment, 255, 0, 0);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)UnitAssetTypeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)UnitAssetTypeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetTypeFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "Name", typeof(System.String), false, false, false, true,  (int)UnitAssetTypeFieldIndex.Name, 255, 0, 0);
			// Unit is a nullable string of up to 255 characters, the same limit as Name and
			// Comment in this entity.
			base.AddElementFieldInfo("UnitAssetTypeEntity", "Unit", typeof(System.String), false, false, false, true,  (int)UnitAssetTypeFieldIndex.Unit, 255, 0, 0);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)UnitAssetTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("UnitAssetTypeEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)UnitAssetTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity VirtualAccountEntity</summary>
		private void InitVirtualAccountEntityInfos()
		{
			// In VirtualAccountEntity, Active is the only non-nullable field besides Id.
			base.AddFieldIndexEnumForElementName(typeof(VirtualAccountFieldIndex), "VirtualAccountEntity");
			// Active follows the Boolean convention: length 2, scale 0 and precision 0. The two
			// mapping entities below use the same form.
			base.AddElementFieldInfo("VirtualAccountEntity", "Active", typeof(System.Boolean), false, false, false, false,  (int)VirtualAccountFieldIndex.Active, 2, 0, 0);
			base.AddElementFieldInfo("VirtualAccountEntity", "Description", typeof(System.String), false, false, false, true,  (int)VirtualAccountFieldIndex.Description, 255, 0, 0);
			base.AddElementFieldInfo("VirtualAccountEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)VirtualAccountFieldIndex.Id, 0, 0, 10);
			// InitialAmount is a nullable Double with precision 15. Account1TypedView registers a
			// field with the same name and type, but flags it read-only and non-nullable.
			base.AddElementFieldInfo("VirtualAccountEntity", "InitialAmount", typeof(Nullable<System.Double>), false, false, false, true,  (int)VirtualAccountFieldIndex.InitialAmount, 0, 0, 15);
			base.AddElementFieldInfo("VirtualAccountEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountEntity", "Title", typeof(System.String), false, false, false, true,  (int)VirtualAccountFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("VirtualAccountEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountFieldIndex.UpdatePersonId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity VirtualAccountForCostTypeAndKindEntity</summary>
		private void InitVirtualAccountForCostTypeAndKindEntityInfos()
		{
			// This entity and VirtualAccountForDuesTypeAndKindEntity below have the same layout:
			// Active, two nullable Int32 ids, Id, the audit fields and VirtualAccountId. Only the
			// names of the two ids differ.
			base.AddFieldIndexEnumForElementName(typeof(VirtualAccountForCostTypeAndKindFieldIndex), "VirtualAccountForCostTypeAndKindEntity");
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "Active", typeof(System.Boolean), false, false, false, false,  (int)VirtualAccountForCostTypeAndKindFieldIndex.Active, 2, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "CostKindId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.CostKindId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "CostTypeId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.CostTypeId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)VirtualAccountForCostTypeAndKindFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.UpdatePersonId, 0, 0, 10);
			// VirtualAccountId is nullable and carries no foreign-key flag, so this metadata by
			// itself does not link it to VirtualAccountEntity.
			base.AddElementFieldInfo("VirtualAccountForCostTypeAndKindEntity", "VirtualAccountId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForCostTypeAndKindFieldIndex.VirtualAccountId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for entity VirtualAccountForDuesTypeAndKindEntity</summary>
		private void InitVirtualAccountForDuesTypeAndKindEntityInfos()
		{
			// This block repeats the cost mapping above with Dues names. Nothing in this file ties
			// the two blocks together, so any change to one has to be made to the other by hand.
			base.AddFieldIndexEnumForElementName(typeof(VirtualAccountForDuesTypeAndKindFieldIndex), "VirtualAccountForDuesTypeAndKindEntity");
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "Active", typeof(System.Boolean), false, false, false, false,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.Active, 2, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "DuesKindId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesKindId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "DuesTypeId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesTypeId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdatePersonId, 0, 0, 10);
			base.AddElementFieldInfo("VirtualAccountForDuesTypeAndKindEntity", "VirtualAccountId", typeof(Nullable<System.Int32>), false, false, false, true,  (int)VirtualAccountForDuesTypeAndKindFieldIndex.VirtualAccountId, 0, 0, 10);
		}


		/// <summary>Fills the lookup table with the field mappings for language neutral element names for typed view Account1TypedView</summary>
		private void InitAccount1TypedViewInfos()
		{
			// Typed-view entries use different flags from entity entries. Read-only is set on
			// every field, and primary key and nullable are both clear, even for Id and for
			// Nullable<T> types.
			base.AddFieldIndexEnumForElementName(typeof(Account1FieldIndex), "Account1TypedView");
			// Unlike Id in the entities above, Id in a typed view is not marked as primary key; it
			// is only flagged read-only.
			base.AddElementFieldInfo("Account1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Account1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Account1TypedView", "Name", typeof(System.String), false, false, true, false,  (int)Account1FieldIndex.Name, 255, 0, 0);
			// Enabled is a Boolean with length 2, the same form used for Boolean fields in the
			// entities.
			base.AddElementFieldInfo("Account1TypedView", "Enabled", typeof(System.Boolean), false, false, true, false,  (int)Account1FieldIndex.Enabled, 2, 0, 0);
			base.AddElementFieldInfo("Account1TypedView", "InitialAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)Account1FieldIndex.InitialAmount, 0, 0, 15);
			base.AddElementFieldInfo("Account1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Account1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Account1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Account1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Account1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Account1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Account1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Account1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>Fills the lookup table with the field mappings for language neutral element names for typed view AccountTransfer1TypedView</summary>
		private void InitAccountTransfer1TypedViewInfos()
		{
			// Typed-view fields are listed with Id first rather than alphabetically. As elsewhere,
			// each field's index comes from AccountTransfer1FieldIndex, not from the position of
			// its line.
			base.AddFieldIndexEnumForElementName(typeof(AccountTransfer1FieldIndex), "AccountTransfer1TypedView");
			base.AddElementFieldInfo("AccountTransfer1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)AccountTransfer1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "CostId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "DuesId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "SourceAccountId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.SourceAccountId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "TargetAccountId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.TargetAccountId, 0, 0, 10);
			// TransferDate allows 10 characters and TransferTime allows 8; both are registered as
			// strings.
			base.AddElementFieldInfo("AccountTransfer1TypedView", "TransferDate", typeof(System.String), false, false, true, false,  (int)AccountTransfer1FieldIndex.TransferDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "TransferTime", typeof(System.String), false, false, true, false,  (int)AccountTransfer1FieldIndex.TransferTime, 8, 0, 0);
			// Amount is a Nullable<Double>, yet its nullable flag is false, as on every typed-view
			// field in this file.
			base.AddElementFieldInfo("AccountTransfer1TypedView", "Amount", typeof(Nullable<System.Double>), false, false, true, false,  (int)AccountTransfer1FieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)AccountTransfer1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)AccountTransfer1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("AccountTransfer1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AccountTransfer1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>Fills the lookup table with the field mappings for language neutral element names for typed view Asnad1TypedView</summary>
		private void InitAsnad1TypedViewInfos()
		{
			// Asnad1TypedView registers 17 fields, most of them reference ids. Besides Id, CostId
			// is the only plain Int32; the other ids are Nullable<Int32>.
			base.AddFieldIndexEnumForElementName(typeof(Asnad1FieldIndex), "Asnad1TypedView");
			base.AddElementFieldInfo("Asnad1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Asnad1FieldIndex.Id, 0, 0, 10);
			// CostId is a plain Int32, while NoteId, DuesId and the other reference ids are
			// Nullable<Int32>. All of them get precision 10.
			base.AddElementFieldInfo("Asnad1TypedView", "CostId", typeof(System.Int32), false, false, true, false,  (int)Asnad1FieldIndex.CostId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)Asnad1FieldIndex.Comment, 255, 0, 0);
			base.AddElementFieldInfo("Asnad1TypedView", "NoteId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.NoteId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "RecMoneyId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.RecMoneyId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "DuesId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "PersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "IssuedChequeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.IssuedChequeId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "PersonUnitId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.PersonUnitId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "ProjectId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.ProjectId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "ContractId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "ContractTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.ContractTypeId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "ContractPeriodicServiceId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.ContractPeriodicServiceId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Asnad1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Asnad1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Asnad1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Asnad1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Asnad1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asnad1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>Fills the lookup table with the field mappings for language neutral element names for typed view Asset1TypedView</summary>
		private void InitAsset1TypedViewInfos()
		{
			// Asset1TypedView combines ids, two Double values, a long Description and the IsFund
			// Boolean, and every one of these fields is flagged read-only.
			base.AddFieldIndexEnumForElementName(typeof(Asset1FieldIndex), "Asset1TypedView");
			base.AddElementFieldInfo("Asset1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Asset1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("Asset1TypedView", "AssetTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asset1FieldIndex.AssetTypeId, 0, 0, 10);
			base.AddElementFieldInfo("Asset1TypedView", "GroupId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asset1FieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("Asset1TypedView", "CountAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)Asset1FieldIndex.CountAmount, 0, 0, 15);
			// Description uses the 536870911 length, the same value given to long text in
			// SettingEntity and SmslogEntity.
			base.AddElementFieldInfo("Asset1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)Asset1FieldIndex.Description, 536870911, 0, 0);
			base.AddElementFieldInfo("Asset1TypedView", "IsFund", typeof(System.Boolean), false, false, true, false,  (int)Asset1FieldIndex.IsFund, 2, 0, 0);
			// StockThresholdAlarm is a Nullable<Double> with precision 15, like CountAmount above
			// it.
			base.AddElementFieldInfo("Asset1TypedView", "StockThresholdAlarm", typeof(Nullable<System.Double>), false, false, true, false,  (int)Asset1FieldIndex.StockThresholdAlarm, 0, 0, 15);
			base.AddElementFieldInfo("Asset1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Asset1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("Asset1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asset1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("Asset1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Asset1FieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("Asset1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Asset1FieldIndex.UpdatePersonId, 0, 0, 10);
		}

		/// <summary>Fills the lookup table with the field mappings for language neutral element names for typed view AssetHistory1TypedView</summary>
		private void InitAssetHistory1TypedViewInfos()
		{
			// AssetHistory1TypedView lists Id, ActionDate and Action first, then CountAmount, the
			// four reference ids and the audit fields.
			base.AddFieldIndexEnumForElementName(typeof(AssetHistory1FieldIndex), "AssetHistory1TypedView");
			base.AddElementFieldInfo("AssetHistory1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)AssetHistory1FieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistory1TypedView", "ActionDate", typeof(System.String), false, false, true, false,  (int)AssetHistory1FieldIndex.ActionDate, 10, 0, 0);
			// Action is a string of up to 30 characters. ActionDate, like the other date strings
			// in this file, allows up to 10.
			base.AddElementFieldInfo("AssetHistory1TypedView", "Action", typeof(System.String), false, false, true, false,  (int)AssetHistory1FieldIndex.Action, 30, 0, 0);
			base.AddElementFieldInfo("AssetHistory1TypedView", "CountAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)AssetHistory1FieldIndex.CountAmount, 0, 0, 15);
			base.AddElementFieldInfo("AssetHistory1TypedView", "PersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistory1TypedView", "CostId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.CostId, 0, 0, 10);
			// AssetserialId is spelled exactly like the AssetHistory1FieldIndex member, with
			// "serial" in lowercase.
			base.AddElementFieldInfo("AssetHistory1TypedView", "AssetserialId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.AssetserialId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistory1TypedView", "AssetId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.AssetId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistory1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)AssetHistory1FieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("AssetHistory1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("AssetHistory1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)AssetHistory1FieldIndex.UpdateDate, 10, 0, 0);
			// Like every person id in the typed views, UpdatePersonId is a Nullable<Int32> but is
			// registered read-only with the nullable flag clear.
			base.AddElementFieldInfo("AssetHistory1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)AssetHistory1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
	}
}
