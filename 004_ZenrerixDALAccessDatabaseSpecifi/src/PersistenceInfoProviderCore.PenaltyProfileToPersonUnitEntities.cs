/*
 * Registers, for eight entities, how each entity and each of its fields map onto a table and its
 * columns in the datastore, through the LLBLGen Pro persistence info base class. Each method first
 * calls AddElementMapping with the entity name, catalog, schema, table name and field count. It
 * then makes one AddElementFieldMapping call per field. The field calls carry indices from 0 up to
 * that count minus one, in alphabetical order of field name. No type converters are registered, so
 * every column value is handed over as the listed .NET type without conversion.
 */
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.DatabaseSpecific;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>Class which holds the entity and persistence information for the datastore it was generated for. It is typed to the used datastore, not to a persistence engine. </summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		#region InitClass / Init

		/// <summary>Inits PenaltyProfileEntity's mappings</summary>
		private void InitPenaltyProfileEntityMappings()
		{
			// The count 33 must match the 33 field calls below, indexed 0 through 32. Adding or
			// removing a column means changing this count and renumbering the later indices
			// together.
			this.AddElementMapping("PenaltyProfileEntity", @"Zenrerix", @"Default", "PenaltyProfile", 33, 0);
			// In LLBLGen Pro's signature the arguments are: entity, field name, column name,
			// nullable flag, column type name, max length, precision, scale, identity flag,
			// identity sequence name, type converter, .NET type and field index. Boolean columns
			// like this one are declared not nullable.
			this.AddElementFieldMapping("PenaltyProfileEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("PenaltyProfileEntity", "AfterSpecifiedDeadline", "AfterSpecifiedDeadline", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			// Numeric columns put their size in the precision slot and pass 0 for length. Here
			// Double gets precision 15, while text columns do the reverse and pass a length with
			// precision 0. The column is nullable, so a profile can have no amount at all.
			this.AddElementFieldMapping("PenaltyProfileEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			// Each optional value in this profile, such as Amount, comes paired with a
			// non-nullable Boolean column whose name ends in On. The value itself is nullable, but
			// the flag must always hold true or false.
			this.AddElementFieldMapping("PenaltyProfileEntity", "AmountOn", "AmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			// LongVarWChar is the long-text type used for Description and the Comment columns
			// elsewhere. Unlike the VarWChar columns, its large max length means it is effectively
			// unbounded for validation.
			this.AddElementFieldMapping("PenaltyProfileEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 4);
			// Id is the only identity field of this entity and is not nullable. On insert the
			// database generates it, and "@@IDENTITY" is the statement used to read the new key
			// back into the entity.
			this.AddElementFieldMapping("PenaltyProfileEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 5);
			// Dates throughout these mappings are stored as 10-character VarWChar strings mapped
			// to System.String, not DateTime. Any date format or ordering is therefore up to the
			// calling code, since no converter parses them.
			this.AddElementFieldMapping("PenaltyProfileEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			// Audit columns differ between field and column name only in case ("InsertPersonId" vs
			// "InsertPersonID"). The third argument is the column name actually used in generated
			// SQL.
			this.AddElementFieldMapping("PenaltyProfileEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("PenaltyProfileEntity", "MaxForEndOfMonthOn", "MaxForEndOfMonthOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 8);
			this.AddElementFieldMapping("PenaltyProfileEntity", "MaxForEndOfYearOn", "MaxForEndOfYearOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 9);
			// A single-character nullable text column, so values longer than one character exceed
			// the declared length.
			this.AddElementFieldMapping("PenaltyProfileEntity", "MonthlyOrDaily", "MonthlyOrDaily", true, "VarWChar", 1, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("PenaltyProfileEntity", "NopenaltyForEmptyUnits", "NopenaltyForEmptyUnits", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11);
			// SmallInt columns map to System.Int16 with precision 5, which limits values to the
			// Int16 range. The same holds for PaymentDeadlineDays and PersonUnit's Portion.
			this.AddElementFieldMapping("PenaltyProfileEntity", "NumberOfOccurrence", "NumberOfOccurrence", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 12);
			this.AddElementFieldMapping("PenaltyProfileEntity", "NumberOfOccurrenceOn", "NumberOfOccurrenceOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 13);
			this.AddElementFieldMapping("PenaltyProfileEntity", "OnlyForLastDues", "OnlyForLastDues", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 14);
			this.AddElementFieldMapping("PenaltyProfileEntity", "PaymentDeadlineDays", "PaymentDeadlineDays", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 15);
			// Single maps to System.Single with precision 7, a lower precision than the Double
			// columns (15) used for amounts in this profile.
			this.AddElementFieldMapping("PenaltyProfileEntity", "Percent", "Percent", true, "Single", 0, 7, 0, false, "", null, typeof(System.Single), 16);
			this.AddElementFieldMapping("PenaltyProfileEntity", "PercentOn", "PercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 17);
			this.AddElementFieldMapping("PenaltyProfileEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 18);
			// TotalDuesFrom/TotalDuesTo and the ValidAmount and ValidDate pairs below form from/to
			// ranges. Each bound is separately nullable and has its own On flag.
			this.AddElementFieldMapping("PenaltyProfileEntity", "TotalDuesFrom", "TotalDuesFrom", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 19);
			this.AddElementFieldMapping("PenaltyProfileEntity", "TotalDuesFromOn", "TotalDuesFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 20);
			this.AddElementFieldMapping("PenaltyProfileEntity", "TotalDuesTo", "TotalDuesTo", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 21);
			this.AddElementFieldMapping("PenaltyProfileEntity", "TotalDuesToOn", "TotalDuesToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 22);
			this.AddElementFieldMapping("PenaltyProfileEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 23);
			this.AddElementFieldMapping("PenaltyProfileEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 24);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidAmountFrom", "ValidAmountFrom", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 25);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidAmountFromOn", "ValidAmountFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 26);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidAmountTo", "ValidAmountTo", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 27);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidAmountToOn", "ValidAmountToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 28);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidDateFrom", "ValidDateFrom", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 29);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidDateFromOn", "ValidDateFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 30);
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidDateTo", "ValidDateTo", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 31);
			// Index 32 is the last field, matching the count of 33 given to AddElementMapping
			// above.
			this.AddElementFieldMapping("PenaltyProfileEntity", "ValidDateToOn", "ValidDateToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 32);
		}
		
		/// <summary>Inits PenaltyProfileForDuesTypeAndKindInGroupEntity's mappings</summary>
		private void InitPenaltyProfileForDuesTypeAndKindInGroupEntityMappings()
		{
			// The table name here is plural, unlike the entity name, so queries target
			// "PenaltyProfileForDuesTypeAndKindInGroups". The field count is 10.
			this.AddElementMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", @"Zenrerix", @"Default", "PenaltyProfileForDuesTypeAndKindInGroups", 10, 0);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			// DuesKindId, DuesTypeId, GroupId and PenaltyProfileId are plain nullable integers
			// here. These mappings declare no relation or constraint, so a row may leave any of
			// them empty.
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "DuesKindId", "DuesKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "DuesTypeId", "DuesTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "GroupId", "GroupID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// As in the other entities with an identity Id, the key is generated on insert and
			// read back via "@@IDENTITY".
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "PenaltyProfileId", "PenaltyProfileID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroupEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		
		/// <summary>Inits PenaltyRecordingTimeTypeEntity's mappings</summary>
		private void InitPenaltyRecordingTimeTypeEntityMappings()
		{
			// A two-field entity with an Id and a Title.
			this.AddElementMapping("PenaltyRecordingTimeTypeEntity", @"Zenrerix", @"Default", "PenaltyRecordingTimeType", 2, 0);
			// Id maps UnsignedTinyInt to System.Byte (precision 3) and, unlike the other entities
			// here, is not an identity. Inserts must therefore supply the Id value themselves,
			// within 0 to 255.
			this.AddElementFieldMapping("PenaltyRecordingTimeTypeEntity", "Id", "Id", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 0);
			this.AddElementFieldMapping("PenaltyRecordingTimeTypeEntity", "Title", "Title", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 1);
		}
		
		/// <summary>Inits PersonEntity's mappings</summary>
		private void InitPersonEntityMappings()
		{
			// The largest mapping in this file, with 34 fields indexed 0 through 33.
			this.AddElementMapping("PersonEntity", @"Zenrerix", @"Default", "Persons", 34, 0);
			// Several Person fields end in an underscore (Active_, CountPerson_, GroupId_,
			// IsOwner_, OwnerId_, RealState_, UnitId_). The column names carry the same
			// underscore, so field and column names match apart from ID casing.
			this.AddElementFieldMapping("PersonEntity", "Active_", "Active_", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("PersonEntity", "BankAccount", "BankAccount", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("PersonEntity", "CodeMelli", "CodeMelli", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PersonEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("PersonEntity", "ContractEndDate", "ContractEndDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("PersonEntity", "ContractStartDate", "ContractStartDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PersonEntity", "CountPerson_", "CountPerson_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("PersonEntity", "Credit", "Credit", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 7);
			// The one field whose column name differs by lower-casing: field "Email" reads and
			// writes the column "email".
			this.AddElementFieldMapping("PersonEntity", "Email", "email", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("PersonEntity", "EmergencyAddress", "EmergencyAddress", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("PersonEntity", "EmergencyMobile", "EmergencyMobile", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("PersonEntity", "EmergencyPhone", "EmergencyPhone", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 11);
			this.AddElementFieldMapping("PersonEntity", "EndDate_", "EndDate_", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("PersonEntity", "EntryDate_", "EntryDate_", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("PersonEntity", "GroupId_", "GroupID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			// Person's key column is named "ID" in upper case, while the PenaltyProfile tables use
			// "Id". The field name stays "Id" in both.
			this.AddElementFieldMapping("PersonEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 15);
			this.AddElementFieldMapping("PersonEntity", "InitialCredit", "InitialCredit", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 16);
			this.AddElementFieldMapping("PersonEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 17);
			this.AddElementFieldMapping("PersonEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 18);
			// IsOwner_ and Active_ are the only non-nullable fields besides Id, so every inserted
			// Person needs values for them.
			this.AddElementFieldMapping("PersonEntity", "IsOwner_", "IsOwner_", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19);
			this.AddElementFieldMapping("PersonEntity", "Job", "Job", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 20);
			this.AddElementFieldMapping("PersonEntity", "MalekLivingAddress", "MalekLivingAddress", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 21);
			this.AddElementFieldMapping("PersonEntity", "Mobile1", "Mobile1", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 22);
			this.AddElementFieldMapping("PersonEntity", "Mobile2", "Mobile2", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 23);
			this.AddElementFieldMapping("PersonEntity", "Name", "Name", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 24);
			this.AddElementFieldMapping("PersonEntity", "OwnerId_", "OwnerID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 25);
			// Stored as an ordinary nullable VarWChar of length 255 mapped to System.String, with
			// no converter applied on read or write.
			this.AddElementFieldMapping("PersonEntity", "Password", "Password", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 26);
			this.AddElementFieldMapping("PersonEntity", "PersonCode", "PersonCode", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 27);
			this.AddElementFieldMapping("PersonEntity", "Phone", "Phone", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 28);
			this.AddElementFieldMapping("PersonEntity", "RealState_", "RealState_", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 29);
			// Here UnitId_ is text up to 255 characters. PersonUnit below has both a text UnitId_
			// and an integer UnitIdnew, so the two must not be assumed interchangeable.
			this.AddElementFieldMapping("PersonEntity", "UnitId_", "UnitID_", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 30);
			this.AddElementFieldMapping("PersonEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 31);
			this.AddElementFieldMapping("PersonEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 32);
			this.AddElementFieldMapping("PersonEntity", "UserName", "UserName", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 33);
		}
		
		/// <summary>Inits PersonAssetEntity's mappings</summary>
		private void InitPersonAssetEntityMappings()
		{
			// Nine fields. Of these, Id, Number and PersonUnitId are the ones declared not
			// nullable.
			this.AddElementMapping("PersonAssetEntity", @"Zenrerix", @"Default", "PersonAsset", 9, 0);
			this.AddElementFieldMapping("PersonAssetEntity", "AssetTypeId", "AssetTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PersonAssetEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("PersonAssetEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("PersonAssetEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("PersonAssetEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// Number is text, not numeric, and is required. An insert without it breaks the
			// column's not-null declaration.
			this.AddElementFieldMapping("PersonAssetEntity", "Number", "Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 5);
			// PersonUnitId is a required integer, so every asset row must reference a person-unit
			// value. Compare Person's nullable GroupId_ and OwnerId_.
			this.AddElementFieldMapping("PersonAssetEntity", "PersonUnitId", "PersonUnitID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("PersonAssetEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("PersonAssetEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
		
		/// <summary>Inits PersonAssetTypeEntity's mappings</summary>
		private void InitPersonAssetTypeEntityMappings()
		{
			// Seven fields, with an identity Id and otherwise only nullable text and audit
			// columns.
			this.AddElementMapping("PersonAssetTypeEntity", @"Zenrerix", @"Default", "PersonAssetType", 7, 0);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "Name", "Name", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PersonAssetTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
		}
		
		/// <summary>Inits PersonRoleEntity's mappings</summary>
		private void InitPersonRoleEntityMappings()
		{
			// Six fields and no Id or identity column. PersonId and RoleId are the two
			// non-nullable fields here, and both values must be supplied on insert.
			this.AddElementMapping("PersonRoleEntity", @"Zenrerix", @"Default", "PersonRole", 6, 0);
			this.AddElementFieldMapping("PersonRoleEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 0);
			this.AddElementFieldMapping("PersonRoleEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// Neither PersonId nor RoleId is flagged as identity, so nothing is read back from the
			// database after an insert into this table.
			this.AddElementFieldMapping("PersonRoleEntity", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("PersonRoleEntity", "RoleId", "RoleID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PersonRoleEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("PersonRoleEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}
		
		/// <summary>Inits PersonUnitEntity's mappings</summary>
		private void InitPersonUnitEntityMappings()
		{
			// Seventeen fields, several of which repeat Person columns under names without the
			// trailing underscore (IsOwner, OwnerId, RealState, EntryDate, EndDate).
			this.AddElementMapping("PersonUnitEntity", @"Zenrerix", @"Default", "PersonUnit", 17, 0);
			this.AddElementFieldMapping("PersonUnitEntity", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 0);
			this.AddElementFieldMapping("PersonUnitEntity", "EndDate", "EndDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("PersonUnitEntity", "EntryDate", "EntryDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			// GroupId_ keeps its underscore here, as does UnitId_ below, while the other
			// Person-derived fields in this entity drop it.
			this.AddElementFieldMapping("PersonUnitEntity", "GroupId_", "GroupID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PersonUnitEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("PersonUnitEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PersonUnitEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// Active, IsOwner and Id are the only non-nullable fields of PersonUnit. PersonId
			// itself is nullable.
			this.AddElementFieldMapping("PersonUnitEntity", "IsOwner", "IsOwner", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7);
			this.AddElementFieldMapping("PersonUnitEntity", "OwnerId", "OwnerID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			this.AddElementFieldMapping("PersonUnitEntity", "PersonCount", "PersonCount", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			this.AddElementFieldMapping("PersonUnitEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			// Portion is a nullable Int16, so a missing value stays null rather than 0 and ranges
			// beyond Int16 cannot be stored.
			this.AddElementFieldMapping("PersonUnitEntity", "Portion", "Portion", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 11);
			this.AddElementFieldMapping("PersonUnitEntity", "RealState", "RealState", true, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("PersonUnitEntity", "UnitId_", "UnitID_", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 13);
			// Field "UnitIdnew" maps to column "UnitIDNew", differing in case. It is an integer,
			// while UnitId_ above is stored as text.
			this.AddElementFieldMapping("PersonUnitEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			this.AddElementFieldMapping("PersonUnitEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
			// Index 16 is the last, matching the count of 17 passed to AddElementMapping for this
			// entity.
			this.AddElementFieldMapping("PersonUnitEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
		}
		
		#endregion
	}
}
