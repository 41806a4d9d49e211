/*
 * Registers, on the LLBLGen Pro persistence info base class, how eleven typed views map onto
 * source tables or views in catalog Zenrerix, schema Default. Each private Init method first
 * declares its element with a target name and a field count. It then adds one field mapping per
 * column, in field-index order. Each field mapping gives the .NET field name, the source column
 * name, the database type, three size numbers, the .NET type and the index. The methods share no
 * state except the mapping store held by the base class, and none of them calls another.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>
	/// Builds the persistence information required for persistence layer for elements in the Datasource defined in the project 'Zenrerix'
	/// </summary>
	/// <remarks>Not to be used directly. Use Datasource.PersistenceInfoProvider.</remarks>
	internal partial class PersistenceInfoProviderCore : SD.LLBLGen.Pro.ORMSupportClasses.PersistenceInfoProviderBase
	{
		/// <summary>Inits ResidenceRecord1TypedView's mappings</summary>
		private void InitResidenceRecord1TypedViewMappings()
		{
			// Declares the element with catalog Zenrerix, schema Default, source ResidenceRecords
			// and a field count of 11. The count equals the eleven field mappings below, whose
			// indexes run from 0 to 10. Adding or removing a column therefore means changing this
			// number and renumbering the following indexes.
			this.AddElementMapping("ResidenceRecord1TypedView", @"Zenrerix", @"Default", "ResidenceRecords", 11);
			// The first argument repeats the element name, which ties the field to the element
			// declared above, so the string must match exactly. After the names come a nullable
			// flag (false on every field in this file), the database type and three size numbers.
			// Then come the non-identity flag, its empty name, a null converter, the .NET type and
			// the field index.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			// ChangeDate is held as text: a VarWChar of at most 10 characters mapped to string.
			// This mapping does no date conversion.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "ChangeDate", "ChangeDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 1);
			// The field name UnitIdnew differs in case from the column UnitIDNew. The second
			// argument is the .NET-side name and the third is the source column.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 2);
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 3);
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "PersonUnitId", "PersonUnitID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 4);
			// UnsignedTinyInt maps to byte, whose range of 0 to 255 covers the column. The 3 in
			// the second size slot matches the three digits of 255.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "StatusId", "StatusID", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(byte), 5);
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "PersonCount", "PersonCount", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(byte), 6);
			// The insert and update audit columns follow the payload fields here, as they do in
			// every view that has them.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 7);
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 8);
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 9);
			// The last field takes index 10, one less than the count of 11 declared for the
			// element.
			this.AddElementFieldMapping("ResidenceRecord1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 10);
		}
		/// <summary>Inits ResidenceStatu1TypedView's mappings</summary>
		private void InitResidenceStatu1TypedViewMappings()
		{
			// ResidenceStatus has two fields, so the count is 2 and the indexes are 0 and 1.
			this.AddElementMapping("ResidenceStatu1TypedView", @"Zenrerix", @"Default", "ResidenceStatus", 2);
			// Id here is UnsignedTinyInt mapped to byte, unlike every other Id field in this file.
			// It matches the byte StatusId of ResidenceRecord1TypedView.
			this.AddElementFieldMapping("ResidenceStatu1TypedView", "Id", "ID", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(byte), 0);
			// Text columns put their length in the first size slot and leave the other two at 0.
			// Here that length is 255.
			this.AddElementFieldMapping("ResidenceStatu1TypedView", "Status", "Status", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 1);
		}
		/// <summary>Inits Role1TypedView's mappings</summary>
		private void InitRole1TypedViewMappings()
		{
			// Six fields: ID, RoleName and the four insert/update audit columns that recur in most
			// views in this file.
			this.AddElementMapping("Role1TypedView", @"Zenrerix", @"Default", "Roles", 6);
			this.AddElementFieldMapping("Role1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("Role1TypedView", "RoleName", "RoleName", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 1);
			// This uses the same 10-character VarWChar-to-string mapping as every InsertDate and
			// UpdateDate in this file.
			this.AddElementFieldMapping("Role1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 2);
			// Person references in the audit columns are plain int fields. Nothing in this mapping
			// links them to another element.
			this.AddElementFieldMapping("Role1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 3);
			this.AddElementFieldMapping("Role1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("Role1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 5);
		}
		/// <summary>Inits RoleSectionAccess1TypedView's mappings</summary>
		private void InitRoleSectionAccess1TypedViewMappings()
		{
			// The count of 10 matches the ten fields below. This view has no Id field, so
			// SectionId and RoleId take indexes 0 and 1.
			this.AddElementMapping("RoleSectionAccess1TypedView", @"Zenrerix", @"Default", "RoleSectionAccess", 10);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "SectionId", "SectionID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "RoleId", "RoleID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 1);
			// Boolean columns carry 2 in the first size slot and map to bool. The four Allow flags
			// sit at indexes 2 to 5.
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "AllowView", "AllowView", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 2);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "AllowEdit", "AllowEdit", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 3);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "AllowAdd", "AllowAdd", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 4);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "AllowDelete", "AllowDelete", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 5);
			// The audit block starts at index 6, right after the last flag.
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 6);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 7);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 8);
			this.AddElementFieldMapping("RoleSectionAccess1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 9);
		}
		/// <summary>Inits Section1TypedView's mappings</summary>
		private void InitSection1TypedViewMappings()
		{
			// This view has the same six-field shape as Role1TypedView, with Name in place of
			// RoleName.
			this.AddElementMapping("Section1TypedView", @"Zenrerix", @"Default", "Sections", 6);
			this.AddElementFieldMapping("Section1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			// Name allows at most 50 characters, shorter than the 255 of RoleName.
			this.AddElementFieldMapping("Section1TypedView", "Name", "Name", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 1);
			this.AddElementFieldMapping("Section1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 2);
			this.AddElementFieldMapping("Section1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 3);
			this.AddElementFieldMapping("Section1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("Section1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 5);
		}
		/// <summary>Inits Setting1TypedView's mappings</summary>
		private void InitSetting1TypedViewMappings()
		{
			// Eight fields. Unlike the other views, Id is not first: Variable takes index 0,
			// Vvalue 1, GroupId_ 2 and Id 3.
			this.AddElementMapping("Setting1TypedView", @"Zenrerix", @"Default", "Settings", 8);
			this.AddElementFieldMapping("Setting1TypedView", "Variable", "Variable", false, "VarWChar", 100, 0, 0, false, "", null, typeof(string), 0);
			// LongVarWChar columns are given 536870911 in the length slot, the largest length in
			// this file, and map to string.
			this.AddElementFieldMapping("Setting1TypedView", "Vvalue", "VValue", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(string), 1);
			// Both the field name and the column name keep the trailing underscore.
			this.AddElementFieldMapping("Setting1TypedView", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 2);
			this.AddElementFieldMapping("Setting1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 3);
			this.AddElementFieldMapping("Setting1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("Setting1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 5);
			this.AddElementFieldMapping("Setting1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 6);
			this.AddElementFieldMapping("Setting1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 7);
		}
		/// <summary>Inits Smslog1TypedView's mappings</summary>
		private void InitSmslog1TypedViewMappings()
		{
			// SMSLogs has no insert/update audit columns. Its ten fields run from index 0 to 9.
			this.AddElementMapping("Smslog1TypedView", @"Zenrerix", @"Default", "SMSLogs", 10);
			// The column names id and mobile are lower case, while the field names are Id and
			// Mobile.
			this.AddElementFieldMapping("Smslog1TypedView", "Id", "id", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("Smslog1TypedView", "Mobile", "mobile", false, "VarWChar", 15, 0, 0, false, "", null, typeof(string), 1);
			this.AddElementFieldMapping("Smslog1TypedView", "UserId", "UserID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 2);
			// Create and sent times are 20-character text mapped to string, twice the width of the
			// 10-character date columns elsewhere.
			this.AddElementFieldMapping("Smslog1TypedView", "CreateDateTime", "CreateDateTime", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 3);
			this.AddElementFieldMapping("Smslog1TypedView", "SentDateTime", "SentDateTime", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("Smslog1TypedView", "Body", "Body", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(string), 5);
			// Status is an int here, not a byte as in ResidenceStatu1TypedView.
			this.AddElementFieldMapping("Smslog1TypedView", "Status", "Status", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 6);
			// ErrorText, like Body, uses the long text mapping.
			this.AddElementFieldMapping("Smslog1TypedView", "ErrorText", "ErrorText", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(string), 7);
			this.AddElementFieldMapping("Smslog1TypedView", "AttemptCount", "AttemptCount", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 8);
			// SmsKey is the last field, at index 9, and is text of at most 50 characters.
			this.AddElementFieldMapping("Smslog1TypedView", "SmsKey", "SmsKey", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 9);
		}
		/// <summary>Inits Unit1TypedView's mappings</summary>
		private void InitUnit1TypedViewMappings()
		{
			// Unit is the widest view in this file, with 27 fields at indexes 0 to 26. An added
			// column must raise this count and take the next index.
			this.AddElementMapping("Unit1TypedView", @"Zenrerix", @"Default", "Unit", 27);
			this.AddElementFieldMapping("Unit1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("Unit1TypedView", "UnitName", "UnitName", false, "VarWChar", 30, 0, 0, false, "", null, typeof(string), 1);
			// Metraj is a Single column mapped to float, with 7 in the second size slot.
			this.AddElementFieldMapping("Unit1TypedView", "Metraj", "Metraj", false, "Single", 0, 7, 0, false, "", null, typeof(float), 2);
			// IsEmpty and NoCharge use the same two-slot Boolean-to-bool mapping as the Allow
			// flags of RoleSectionAccess1TypedView.
			this.AddElementFieldMapping("Unit1TypedView", "IsEmpty", "IsEmpty", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 3);
			this.AddElementFieldMapping("Unit1TypedView", "NoCharge", "NoCharge", false, "Boolean", 2, 0, 0, false, "", null, typeof(bool), 4);
			// The column name stage is lower case. SmallInt maps to short with 5 in the size slot,
			// the digit count of its largest value, 32767.
			this.AddElementFieldMapping("Unit1TypedView", "Stage", "stage", false, "SmallInt", 0, 5, 0, false, "", null, typeof(short), 5);
			this.AddElementFieldMapping("Unit1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 6);
			// RoomCount is stored as text of at most 2 characters, not as a number.
			this.AddElementFieldMapping("Unit1TypedView", "RoomCount", "RoomCount", false, "VarWChar", 2, 0, 0, false, "", null, typeof(string), 7);
			this.AddElementFieldMapping("Unit1TypedView", "GeoPlace", "GeoPlace", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 8);
			this.AddElementFieldMapping("Unit1TypedView", "PostalCode", "PostalCode", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 9);
			this.AddElementFieldMapping("Unit1TypedView", "Description", "Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 10);
			// The three meter serial fields at indexes 11 to 13 are each text of up to 50
			// characters.
			this.AddElementFieldMapping("Unit1TypedView", "SerialofWaterCounter", "SerialofWaterCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 11);
			this.AddElementFieldMapping("Unit1TypedView", "SerialofGasCounter", "SerialofGasCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 12);
			this.AddElementFieldMapping("Unit1TypedView", "SerialofElectricCounter", "SerialofElectricCounter", false, "VarWChar", 50, 0, 0, false, "", null, typeof(string), 13);
			this.AddElementFieldMapping("Unit1TypedView", "Tel", "Tel", false, "VarWChar", 100, 0, 0, false, "", null, typeof(string), 14);
			// DefaultChargeAmount is a Double column mapped to double, with 15 in the second size
			// slot.
			this.AddElementFieldMapping("Unit1TypedView", "DefaultChargeAmount", "DefaultChargeAmount", false, "Double", 0, 15, 0, false, "", null, typeof(double), 15);
			// UnitCode is an int, while the owner and tenant payment codes that follow are strings
			// of up to 255 characters.
			this.AddElementFieldMapping("Unit1TypedView", "UnitCode", "UnitCode", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 16);
			this.AddElementFieldMapping("Unit1TypedView", "OwnerPaymentCode", "OwnerPaymentCode", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 17);
			this.AddElementFieldMapping("Unit1TypedView", "TenantPaymentCode", "TenantPaymentCode", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 18);
			// The four billing IDs are strings of at most 20 characters, at indexes 19 to 22.
			this.AddElementFieldMapping("Unit1TypedView", "GasBillingId", "GasBillingID", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 19);
			this.AddElementFieldMapping("Unit1TypedView", "WaterBillingId", "WaterBillingID", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 20);
			this.AddElementFieldMapping("Unit1TypedView", "ElectricityBillingId", "ElectricityBillingID", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 21);
			this.AddElementFieldMapping("Unit1TypedView", "PhoneBillingId", "PhoneBillingID", false, "VarWChar", 20, 0, 0, false, "", null, typeof(string), 22);
			this.AddElementFieldMapping("Unit1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 23);
			this.AddElementFieldMapping("Unit1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 24);
			this.AddElementFieldMapping("Unit1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 25);
			this.AddElementFieldMapping("Unit1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 26);
		}
		/// <summary>Inits UnitAsset1TypedView's mappings</summary>
		private void InitUnitAsset1TypedViewMappings()
		{
			// Twelve fields, at indexes 0 to 11.
			this.AddElementMapping("UnitAsset1TypedView", @"Zenrerix", @"Default", "UnitAsset", 12);
			this.AddElementFieldMapping("UnitAsset1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("UnitAsset1TypedView", "AssetTypeId", "AssetTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 1);
			// UnitId_ is text of up to 255 characters, while UnitIdnew at index 6 is an int. The
			// two unit references therefore carry different .NET types.
			this.AddElementFieldMapping("UnitAsset1TypedView", "UnitId_", "UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 2);
			this.AddElementFieldMapping("UnitAsset1TypedView", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 3);
			this.AddElementFieldMapping("UnitAsset1TypedView", "Number", "Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("UnitAsset1TypedView", "Comment", "Comment", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 5);
			this.AddElementFieldMapping("UnitAsset1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 6);
			// Amount is a Double column mapped to double.
			this.AddElementFieldMapping("UnitAsset1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(double), 7);
			this.AddElementFieldMapping("UnitAsset1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 8);
			this.AddElementFieldMapping("UnitAsset1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 9);
			this.AddElementFieldMapping("UnitAsset1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 10);
			this.AddElementFieldMapping("UnitAsset1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 11);
		}
		/// <summary>Inits UnitAssetChargeDetail1TypedView's mappings</summary>
		private void InitUnitAssetChargeDetail1TypedViewMappings()
		{
			// Fourteen fields, at indexes 0 to 13.
			this.AddElementMapping("UnitAssetChargeDetail1TypedView", @"Zenrerix", @"Default", "UnitAssetChargeDetail", 14);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "UnitAssetTypeId", "UnitAssetTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 1);
			// UnitAmount, Count and TotalAmount are all Double columns mapped to double. This
			// mapping only declares them and does not compute TotalAmount from the other two.
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "UnitAmount", "UnitAmount", false, "Double", 0, 15, 0, false, "", null, typeof(double), 2);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "Count", "Count", false, "Double", 0, 15, 0, false, "", null, typeof(double), 3);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "TotalAmount", "TotalAmount", false, "Double", 0, 15, 0, false, "", null, typeof(double), 4);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 5);
			// DaysNumber is SmallInt mapped to short, the same as Stage in Unit1TypedView.
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "DaysNumber", "DaysNumber", false, "SmallInt", 0, 5, 0, false, "", null, typeof(short), 6);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 7);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 8);
			// ChargeDate allows 7 characters, shorter than the 10 of the audit dates, and is still
			// mapped to string.
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "ChargeDate", "ChargeDate", false, "VarWChar", 7, 0, 0, false, "", null, typeof(string), 9);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 10);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 11);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 12);
			this.AddElementFieldMapping("UnitAssetChargeDetail1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 13);
		}
		/// <summary>Inits UnitAssetType1TypedView's mappings</summary>
		private void InitUnitAssetType1TypedViewMappings()
		{
			// Eight fields, at indexes 0 to 7. Name, Comment and Unit are each text of up to 255
			// characters.
			this.AddElementMapping("UnitAssetType1TypedView", @"Zenrerix", @"Default", "UnitAssetType", 8);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 0);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "Name", "Name", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 1);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "Comment", "Comment", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 2);
			// Unit here is a string field of this view. It is not a reference to the
			// Unit1TypedView element.
			this.AddElementFieldMapping("UnitAssetType1TypedView", "Unit", "Unit", false, "VarWChar", 255, 0, 0, false, "", null, typeof(string), 3);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 4);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 5);
			this.AddElementFieldMapping("UnitAssetType1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(string), 6);
			// UpdatePersonId closes the view at index 7, one below the declared count of 8.
			this.AddElementFieldMapping("UnitAssetType1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(int), 7);
		}
	}
}
