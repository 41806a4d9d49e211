/*
 * Registers, with the LLBLGen Pro persistence info base class, how eleven entities map onto tables
 * of the Zenrerix catalog under the Default schema. Each private Init method first names one
 * entity's table and its field count, then adds one field mapping per field. A field mapping gives
 * the field name, the column name, whether the column is nullable, its OleDb type name, length,
 * precision, scale, the identity flag and its value source, a type converter (null here), the .NET
 * type and the field's index. Each method touches only its own element name, so the methods share
 * nothing but the mapping store inherited from the base class. Within a method the table entry is
 * added before the fields that name it. Adding or removing a field means changing both the count
 * in the table entry and the indexes of the fields that follow it.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	using System;

	internal partial class PersistenceInfoProviderCore : SD.LLBLGen.Pro.ORMSupportClasses.PersistenceInfoProviderBase
	{
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitRoleEntityMappings()
		{
			// Maps the entity to the Roles table. The count 6 equals the six field mappings below,
			// whose indexes run from 0 to 5, so adding a field means raising this count as well.
			this.AddElementMapping("RoleEntity", @"Zenrerix", @"Default", "Roles", 6, 0);
			// Id maps to column ID, is not nullable and is the identity field, so its value is
			// read back through @@IDENTITY after an insert rather than sent by the entity. Integer
			// columns carry length 0 and precision 10, while string columns carry their length and
			// precision 0.
			this.AddElementFieldMapping("RoleEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 0);
			// Dates are held as nullable strings of up to 10 characters rather than as a date
			// type, and they map to String. Indexes follow the alphabetical order of the field
			// names, which is why Id gets index 0 here but a different index in other entities.
			this.AddElementFieldMapping("RoleEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("RoleEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("RoleEntity", "RoleName", "RoleName", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("RoleEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("RoleEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitRoleSectionAccessEntityMappings()
		{
			// RoleSectionAccess has ten fields and, unlike every other entity in this class part,
			// no field flagged as identity, so no value is read back through @@IDENTITY when a row
			// is inserted.
			this.AddElementMapping("RoleSectionAccessEntity", @"Zenrerix", @"Default", "RoleSectionAccess", 10, 0);
			// The four Boolean flags are non-nullable, with length 2 and precision 0, so each row
			// must hold a value for every flag.
			this.AddElementFieldMapping("RoleSectionAccessEntity", "AllowAdd", "AllowAdd", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "AllowDelete", "AllowDelete", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "AllowEdit", "AllowEdit", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 2);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "AllowView", "AllowView", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// RoleId and SectionId are plain integers that may not be null and are not identity
			// fields, so their values must be set before a row is saved.
			this.AddElementFieldMapping("RoleSectionAccessEntity", "RoleId", "RoleID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "SectionId", "SectionID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("RoleSectionAccessEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitSectionEntityMappings()
		{
			// Sections has the same six-field shape as Roles, with the identity Id at index 0.
			this.AddElementMapping("SectionEntity", @"Zenrerix", @"Default", "Sections", 6, 0);
			this.AddElementFieldMapping("SectionEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("SectionEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("SectionEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// Name is limited to 50 characters, while RoleName in Roles allows 255. The length
			// given is the column's declared maximum.
			this.AddElementFieldMapping("SectionEntity", "Name", "Name", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("SectionEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("SectionEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitSettingEntityMappings()
		{
			// Settings has eight fields. Because GroupId_ sorts before Id alphabetically, the
			// identity field takes index 1 here.
			this.AddElementMapping("SettingEntity", @"Zenrerix", @"Default", "Settings", 8, 0);
			// GroupId_ keeps its trailing underscore in both the field name and the column name,
			// and it is a required integer.
			this.AddElementFieldMapping("SettingEntity", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("SettingEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("SettingEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("SettingEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("SettingEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("SettingEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("SettingEntity", "Variable", "Variable", false, "VarWChar", 100, 0, 0, false, "", null, typeof(System.String), 6);
			// Vvalue maps to column VValue with different casing: code refers to the field name,
			// while SQL uses the column name. LongVarWChar with this very large length marks a
			// long-text column. Both Variable and Vvalue are non-nullable, so a setting row needs
			// both.
			this.AddElementFieldMapping("SettingEntity", "Vvalue", "VValue", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 7);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitSmslogEntityMappings()
		{
			// SMSLogs has ten fields, and all of them except Id are nullable.
			this.AddElementMapping("SmslogEntity", @"Zenrerix", @"Default", "SMSLogs", 10, 0);
			this.AddElementFieldMapping("SmslogEntity", "AttemptCount", "AttemptCount", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("SmslogEntity", "Body", "Body", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 1);
			// CreateDateTime and SentDateTime are strings of up to 20 characters, so they allow
			// longer text than the 10-character insert and update date columns.
			this.AddElementFieldMapping("SmslogEntity", "CreateDateTime", "CreateDateTime", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("SmslogEntity", "ErrorText", "ErrorText", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			// The column names id and mobile are lowercase while the field names are capitalized.
			// The mapping keeps the column spelling exactly as given.
			this.AddElementFieldMapping("SmslogEntity", "Id", "id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("SmslogEntity", "Mobile", "mobile", true, "VarWChar", 15, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("SmslogEntity", "SentDateTime", "SentDateTime", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("SmslogEntity", "SmsKey", "SmsKey", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("SmslogEntity", "Status", "Status", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("SmslogEntity", "UserId", "UserID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitUnitEntityMappings()
		{
			// Unit is the widest entity here, with 27 fields at indexes 0 to 26. Id falls at index
			// 6 because indexes follow the alphabetical order of field names.
			this.AddElementMapping("UnitEntity", @"Zenrerix", @"Default", "Unit", 27, 0);
			// Double columns carry precision 15 and length 0. Metraj below uses Single with
			// precision 7.
			this.AddElementFieldMapping("UnitEntity", "DefaultChargeAmount", "DefaultChargeAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("UnitEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("UnitEntity", "ElectricityBillingId", "ElectricityBillingID", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("UnitEntity", "GasBillingId", "GasBillingID", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("UnitEntity", "GeoPlace", "GeoPlace", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 4);
			// Besides Id, only GroupId, IsEmpty, NoCharge and UnitName are non-nullable in this
			// entity, so an insert needs values for those four.
			this.AddElementFieldMapping("UnitEntity", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("UnitEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("UnitEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("UnitEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("UnitEntity", "IsEmpty", "IsEmpty", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 9);
			this.AddElementFieldMapping("UnitEntity", "Metraj", "Metraj", true, "Single", 0, 7, 0, false, "", null, typeof(System.Single), 10);
			this.AddElementFieldMapping("UnitEntity", "NoCharge", "NoCharge", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11);
			this.AddElementFieldMapping("UnitEntity", "OwnerPaymentCode", "OwnerPaymentCode", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("UnitEntity", "PhoneBillingId", "PhoneBillingID", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("UnitEntity", "PostalCode", "PostalCode", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14);
			// RoomCount is a nullable string of at most 2 characters, not a number, so the value
			// is stored as text.
			this.AddElementFieldMapping("UnitEntity", "RoomCount", "RoomCount", true, "VarWChar", 2, 0, 0, false, "", null, typeof(System.String), 15);
			this.AddElementFieldMapping("UnitEntity", "SerialofElectricCounter", "SerialofElectricCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 16);
			this.AddElementFieldMapping("UnitEntity", "SerialofGasCounter", "SerialofGasCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 17);
			this.AddElementFieldMapping("UnitEntity", "SerialofWaterCounter", "SerialofWaterCounter", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 18);
			// Stage maps to the lowercase column stage as a SmallInt, carried in .NET as Int16
			// with precision 5.
			this.AddElementFieldMapping("UnitEntity", "Stage", "stage", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 19);
			this.AddElementFieldMapping("UnitEntity", "Tel", "Tel", true, "VarWChar", 100, 0, 0, false, "", null, typeof(System.String), 20);
			this.AddElementFieldMapping("UnitEntity", "TenantPaymentCode", "TenantPaymentCode", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 21);
			this.AddElementFieldMapping("UnitEntity", "UnitCode", "UnitCode", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 22);
			// UnitName is required and holds at most 30 characters.
			this.AddElementFieldMapping("UnitEntity", "UnitName", "UnitName", false, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 23);
			this.AddElementFieldMapping("UnitEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 24);
			this.AddElementFieldMapping("UnitEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 25);
			this.AddElementFieldMapping("UnitEntity", "WaterBillingId", "WaterBillingID", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 26);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitUnitAssetEntityMappings()
		{
			// UnitAsset has twelve fields, with the identity Id at index 4 by alphabetical order.
			this.AddElementMapping("UnitAssetEntity", @"Zenrerix", @"Default", "UnitAsset", 12, 0);
			this.AddElementFieldMapping("UnitAssetEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("UnitAssetEntity", "AssetTypeId", "AssetTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("UnitAssetEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("UnitAssetEntity", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("UnitAssetEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("UnitAssetEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("UnitAssetEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("UnitAssetEntity", "Number", "Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
			// UnitId_ is a required string of up to 255 characters, while UnitIdnew on the next
			// line is a nullable integer mapped to column UnitIDNew. The two exist side by side
			// with different types and nullability.
			this.AddElementFieldMapping("UnitAssetEntity", "UnitId_", "UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("UnitAssetEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			this.AddElementFieldMapping("UnitAssetEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("UnitAssetEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitUnitAssetChargeDetailEntityMappings()
		{
			// UnitAssetChargeDetail has fourteen fields. ChargeDate is a string of at most 7
			// characters, shorter than the 10-character insert and update dates.
			this.AddElementMapping("UnitAssetChargeDetailEntity", @"Zenrerix", @"Default", "UnitAssetChargeDetail", 14, 0);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "ChargeDate", "ChargeDate", true, "VarWChar", 7, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "Count", "Count", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			// DaysNumber is a nullable SmallInt held as Int16, so its values must fit that type's
			// range.
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "DaysNumber", "DaysNumber", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 2);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "TotalAmount", "TotalAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 8);
			// Among the fields other than Id, only UnitAmount and UnitAssetTypeId are
			// non-nullable. Count and TotalAmount, also Doubles, may be null.
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "UnitAmount", "UnitAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 9);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "UnitAssetTypeId", "UnitAssetTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("UnitAssetChargeDetailEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitUnitAssetTypeEntityMappings()
		{
			// UnitAssetType maps eight fields. Comment sorts first, which puts the identity Id at
			// index 1.
			this.AddElementMapping("UnitAssetTypeEntity", @"Zenrerix", @"Default", "UnitAssetType", 8, 0);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "Name", "Name", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			// Unit here is a nullable string of up to 255 characters on this entity, distinct from
			// the Unit table mapped above.
			this.AddElementFieldMapping("UnitAssetTypeEntity", "Unit", "Unit", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("UnitAssetTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitVirtualAccountEntityMappings()
		{
			// VirtualAccounts has nine fields, and Active is the only required one besides Id.
			this.AddElementMapping("VirtualAccountEntity", @"Zenrerix", @"Default", "VirtualAccounts", 9, 0);
			this.AddElementFieldMapping("VirtualAccountEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("VirtualAccountEntity", "Description", "Description", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("VirtualAccountEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			// InitialAmount is a nullable Double with precision 15, so an account row may have no
			// starting amount.
			this.AddElementFieldMapping("VirtualAccountEntity", "InitialAmount", "InitialAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
			this.AddElementFieldMapping("VirtualAccountEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("VirtualAccountEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("VirtualAccountEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("VirtualAccountEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("VirtualAccountEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
		
		/// <summary>Method which initializes the internal datastores for generated elements. One per element</summary>
		private void InitVirtualAccountForCostTypeAndKindEntityMappings()
		{
			// Nine fields. Active is required, while CostKindId, CostTypeId and VirtualAccountId
			// are nullable integers, so a row may leave any of them empty.
			this.AddElementMapping("VirtualAccountForCostTypeAndKindEntity", @"Zenrerix", @"Default", "VirtualAccountForCostTypeAndKind", 9, 0);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			// CostKindId sorts before CostTypeId, which is why it takes index 1 and CostTypeId
			// takes index 2.
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "CostTypeId", "CostTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// VirtualAccountId sorts last and takes index 8, the highest index that the count of 9
			// in the table entry allows.
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKindEntity", "VirtualAccountId", "VirtualAccountID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
	}
}
