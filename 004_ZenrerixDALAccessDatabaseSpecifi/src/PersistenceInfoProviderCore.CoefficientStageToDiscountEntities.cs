/*
 * Registers, for ten entity types, how each entity and its fields map onto tables and columns of
 * an Access database through the LLBLGen Pro PersistenceInfoProviderBase. Each private Init method
 * follows the same two-step pattern. It first names the entity's table, with catalog "Zenrerix",
 * schema "Default" and a field count. It then adds one field mapping per field, giving the column
 * name, nullability, Access column type, length, precision, scale, identity settings, .NET type
 * and field index. The methods share no state except the mapping store in the base class that
 * these calls fill, and they do not depend on one another.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	using System;

	using Zenrerix.DALAccess;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using SD.LLBLGen.Pro.DQE.Access;

	/// <summary>PersistenceInfoProvider class, which is used to retrieve persistence information on how to access the database using DBSpecific entity references.</summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{

		#region Init CoefficientStageEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CoefficientStageEntity</summary>
		private void InitCoefficientStageEntityMappings()
		{
			// The field count 7 matches the seven field mappings below, whose indexes run 0 to 6.
			// Adding or removing a field means changing this count and renumbering the indexes
			// together.
			this.AddElementMapping("CoefficientStageEntity", @"Zenrerix", @"Default", "CoefficientStage", 7, 0);
			// Arguments run in this order: field name, column name, nullable flag, Access type,
			// max length, precision, scale, identity flag, identity query, type converter (none
			// here) and .NET type, with the field index last. This entity has no Id column, and
			// GroupId is non-nullable.
			this.AddElementFieldMapping("CoefficientStageEntity", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// Date columns here and in every entity below are VarWChar of length 10 surfaced as
			// String. No date conversion happens in the mapping, and a value longer than 10
			// characters will not fit the column.
			this.AddElementFieldMapping("CoefficientStageEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("CoefficientStageEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// StageNo is a SmallInt of precision 5 read as Int16, so it holds values from -32768
			// to 32767. Like GroupId and StageValue, it is non-nullable and needs a value on
			// insert.
			this.AddElementFieldMapping("CoefficientStageEntity", "StageNo", "StageNO", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 3);
			// Double columns are declared with precision 15 throughout and map to System.Double
			// with no converter.
			this.AddElementFieldMapping("CoefficientStageEntity", "StageValue", "StageValue", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			this.AddElementFieldMapping("CoefficientStageEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("CoefficientStageEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
		}
		#endregion

		#region Init ContractEntity's mappings
		/// <summary>Initializes the mappings for the entity type: ContractEntity</summary>
		private void InitContractEntityMappings()
		{
			// Contracts has 16 fields, indexed 0 to 15. As in every entity here, the indexes
			// follow the alphabetical order of the field names, not the column order.
			this.AddElementMapping("ContractEntity", @"Zenrerix", @"Default", "Contracts", 16, 0);
			this.AddElementFieldMapping("ContractEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("ContractEntity", "ContractorId", "ContractorID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("ContractEntity", "ContractTypeId", "ContractTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("ContractEntity", "EndDate", "EndDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			// Boolean columns are given length 2 and marked non-nullable, so a loaded HaveReminder
			// is always true or false and never null.
			this.AddElementFieldMapping("ContractEntity", "HaveReminder", "HaveReminder", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
			// Id is the identity field, with "@@IDENTITY" passed as its identity query. In Access
			// that query returns the last autonumber value made on the connection, so the new Id
			// is read back after an insert and is not meant to be set by the caller.
			this.AddElementFieldMapping("ContractEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("ContractEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("ContractEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("ContractEntity", "PaymentsAmount", "PaymentsAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 8);
			// PaymentsNumber and PeriodicServicesDays are nullable SmallInt columns read as Int16,
			// so counts above 32767 cannot be stored.
			this.AddElementFieldMapping("ContractEntity", "PaymentsNumber", "PaymentsNumber", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 9);
			this.AddElementFieldMapping("ContractEntity", "PeriodicServicesDays", "PeriodicServicesDays", true, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 10);
			this.AddElementFieldMapping("ContractEntity", "ProjectId", "ProjectID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("ContractEntity", "StartDate", "StartDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			// Title is a nullable VarWChar limited to 255 characters. Longer text has to go to a
			// LongVarWChar column such as the Description fields.
			this.AddElementFieldMapping("ContractEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("ContractEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14);
			this.AddElementFieldMapping("ContractEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15);
		}
		#endregion

		#region Init ContractPeriodicServiceEntity's mappings
		/// <summary>Initializes the mappings for the entity type: ContractPeriodicServiceEntity</summary>
		private void InitContractPeriodicServiceEntityMappings()
		{
			// ContractPeriodicServices has 8 fields, indexed 0 to 7. Its ContractID column is a
			// nullable Integer, so a service row can exist without a contract value.
			this.AddElementMapping("ContractPeriodicServiceEntity", @"Zenrerix", @"Default", "ContractPeriodicServices", 8, 0);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "ContractId", "ContractID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// LongVarWChar columns are given the length 536870911 and map to String. The same
			// length appears for every long text column in this provider.
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "Description", "Description", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "ServiceDate", "ServiceDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("ContractPeriodicServiceEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
		}
		#endregion

		#region Init ContractTypeEntity's mappings
		/// <summary>Initializes the mappings for the entity type: ContractTypeEntity</summary>
		private void InitContractTypeEntityMappings()
		{
			// ContractType has 9 fields, indexed 0 to 8. HaveReminder and Mandatory are its only
			// non-nullable columns besides the identity Id.
			this.AddElementMapping("ContractTypeEntity", @"Zenrerix", @"Default", "ContractType", 9, 0);
			this.AddElementFieldMapping("ContractTypeEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("ContractTypeEntity", "HaveReminder", "HaveReminder", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			this.AddElementFieldMapping("ContractTypeEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("ContractTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("ContractTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// Mandatory is another non-nullable Boolean, so inserts always carry a true or false
			// value for it.
			this.AddElementFieldMapping("ContractTypeEntity", "Mandatory", "Mandatory", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 5);
			this.AddElementFieldMapping("ContractTypeEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("ContractTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("ContractTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
		#endregion

		#region Init CostEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CostEntity</summary>
		private void InitCostEntityMappings()
		{
			// Cost is the widest table here, with 27 fields indexed 0 to 26. Because the indexes
			// follow alphabetical field order, inserting a field in the middle shifts the index of
			// every field after it.
			this.AddElementMapping("CostEntity", @"Zenrerix", @"Default", "Cost", 27, 0);
			// The field name keeps its trailing underscore and maps to column AccountID_ as it
			// stands. CreditLock's GroupId_ and UnitId_ follow the same pattern.
			this.AddElementFieldMapping("CostEntity", "AccountId_", "AccountID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("CostEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			this.AddElementFieldMapping("CostEntity", "Branch", "Branch", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("CostEntity", "Comment", "Comment", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("CostEntity", "ConsumptionAmount", "ConsumptionAmount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			this.AddElementFieldMapping("CostEntity", "ContractId", "ContractID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// Contractor has no Id suffix here, unlike ContractorId in Contracts and CostKind, but
			// it is still a nullable Integer read as Int32.
			this.AddElementFieldMapping("CostEntity", "Contractor", "Contractor", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("CostEntity", "CostDate", "CostDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("CostEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// Divided, DividedBySystem and Paid are non-nullable Booleans, so each Cost row always
			// records a definite state for all three.
			this.AddElementFieldMapping("CostEntity", "Divided", "Divided", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 9);
			this.AddElementFieldMapping("CostEntity", "DividedBySystem", "DividedBySystem", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 10);
			this.AddElementFieldMapping("CostEntity", "DivisionDate", "DivisionDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			this.AddElementFieldMapping("CostEntity", "DivisionDescription", "DivisionDescription", true, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("CostEntity", "FinishDate", "FinishDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			// GroupId is the only non-nullable Integer in Cost apart from Id, so an insert without
			// it is not accepted by the mapping's nullability.
			this.AddElementFieldMapping("CostEntity", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			// GroupUsage is a short VarWChar capped at 20 characters, much narrower than the
			// 255-character text columns.
			this.AddElementFieldMapping("CostEntity", "GroupUsage", "GroupUsage", true, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 15);
			// The column name is lowercase "id", while the field name is "Id". The column name is
			// passed exactly as the table defines it.
			this.AddElementFieldMapping("CostEntity", "Id", "id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 16);
			this.AddElementFieldMapping("CostEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 17);
			this.AddElementFieldMapping("CostEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 18);
			this.AddElementFieldMapping("CostEntity", "MoneyT", "MoneyT", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 19);
			this.AddElementFieldMapping("CostEntity", "Paid", "Paid", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 20);
			this.AddElementFieldMapping("CostEntity", "PaidDate", "PaidDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 21);
			this.AddElementFieldMapping("CostEntity", "ProjectId", "ProjectID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 22);
			this.AddElementFieldMapping("CostEntity", "StartDate", "StartDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 23);
			this.AddElementFieldMapping("CostEntity", "Subscription", "Subscription", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 24);
			this.AddElementFieldMapping("CostEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 25);
			this.AddElementFieldMapping("CostEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 26);
		}
		#endregion

		#region Init CostKindEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CostKindEntity</summary>
		private void InitCostKindEntityMappings()
		{
			// CostKind has 11 fields, indexed 0 to 10. Group and TopGroup are both nullable
			// 255-character text columns.
			this.AddElementMapping("CostKindEntity", @"Zenrerix", @"Default", "CostKind", 11, 0);
			this.AddElementFieldMapping("CostKindEntity", "ContractorId", "ContractorID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("CostKindEntity", "CostTypeId", "CostTypeID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("CostKindEntity", "Group", "Group", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("CostKindEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("CostKindEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("CostKindEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// IsSystematic is non-nullable here, as it is in Discount.
			this.AddElementFieldMapping("CostKindEntity", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			this.AddElementFieldMapping("CostKindEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("CostKindEntity", "TopGroup", "TopGroup", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("CostKindEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("CostKindEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}
		#endregion

		#region Init CostPriceRangeEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CostPriceRangeEntity</summary>
		private void InitCostPriceRangeEntityMappings()
		{
			// CostPriceRange has 10 fields, indexed 0 to 9. Its identity column is spelled "ID" in
			// uppercase, unlike "Id" or "id" elsewhere.
			this.AddElementMapping("CostPriceRangeEntity", @"Zenrerix", @"Default", "CostPriceRange", 10, 0);
			this.AddElementFieldMapping("CostPriceRangeEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("CostPriceRangeEntity", "CostKindId", "CostKindID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("CostPriceRangeEntity", "Id", "ID", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("CostPriceRangeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("CostPriceRangeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// RangeFrom and RangeTo are independent nullable Doubles. The mapping sets no rule
			// tying one bound to the other.
			this.AddElementFieldMapping("CostPriceRangeEntity", "RangeFrom", "RangeFrom", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			this.AddElementFieldMapping("CostPriceRangeEntity", "RangeTo", "RangeTo", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6);
			// SubtractionItem is a nullable Double like Amount, so readers of this entity must
			// allow either one to be null.
			this.AddElementFieldMapping("CostPriceRangeEntity", "SubtractionItem", "SubtractionItem", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 7);
			this.AddElementFieldMapping("CostPriceRangeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("CostPriceRangeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		#endregion

		#region Init CostTypeEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CostTypeEntity</summary>
		private void InitCostTypeEntityMappings()
		{
			// CostType has 6 fields, indexed 0 to 5, making it the smallest table in this set.
			this.AddElementMapping("CostTypeEntity", @"Zenrerix", @"Default", "CostType", 6, 0);
			// Unlike the other entities with an Id, this Id is not an identity: the flag is false
			// and no identity query is given. No value is generated or read back, so the caller
			// must supply Id on insert.
			this.AddElementFieldMapping("CostTypeEntity", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("CostTypeEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("CostTypeEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("CostTypeEntity", "Title", "Title", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("CostTypeEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("CostTypeEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}
		#endregion

		#region Init CreditLockEntity's mappings
		/// <summary>Initializes the mappings for the entity type: CreditLockEntity</summary>
		private void InitCreditLockEntityMappings()
		{
			// CreditLock has 15 fields, indexed 0 to 14. It keeps both the underscored and the
			// newer unit columns side by side.
			this.AddElementMapping("CreditLockEntity", @"Zenrerix", @"Default", "CreditLock", 15, 0);
			this.AddElementFieldMapping("CreditLockEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			this.AddElementFieldMapping("CreditLockEntity", "GroupId_", "GroupID_", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("CreditLockEntity", "Id", "id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("CreditLockEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("CreditLockEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("CreditLockEntity", "LockDate", "LockDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			// LockType is an UnsignedTinyInt of precision 3 read as Byte, so it only holds values
			// 0 to 255 and is nullable.
			this.AddElementFieldMapping("CreditLockEntity", "LockType", "LockType", true, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 6);
			this.AddElementFieldMapping("CreditLockEntity", "PersonId", "PersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("CreditLockEntity", "PersonUnitId", "PersonUnitID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// UnitId_ is a 30-character text column, while UnitIdnew maps to column UnitIDNew as
			// an Integer. The two unit fields have different types and are mapped separately.
			this.AddElementFieldMapping("CreditLockEntity", "UnitId_", "UnitID_", true, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("CreditLockEntity", "UnitIdnew", "UnitIDNew", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			this.AddElementFieldMapping("CreditLockEntity", "UnlockDate", "UnlockDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			// UnlockReason is limited to 255 characters and is nullable, like UnlockDate, so a
			// lock with no unlock data loads both as null.
			this.AddElementFieldMapping("CreditLockEntity", "UnlockReason", "UnlockReason", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("CreditLockEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("CreditLockEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}
		#endregion

		#region Init DiscountEntity's mappings
		/// <summary>Initializes the mappings for the entity type: DiscountEntity</summary>
		private void InitDiscountEntityMappings()
		{
			// Discount has 10 fields, indexed 0 to 9. Each entity's count is checked only against
			// its own field mappings, not against other entities.
			this.AddElementMapping("DiscountEntity", @"Zenrerix", @"Default", "Discount", 10, 0);
			this.AddElementFieldMapping("DiscountEntity", "Amount", "Amount", true, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 0);
			// Canceled and IsSystematic are non-nullable Booleans, so every Discount row records a
			// definite state for both.
			this.AddElementFieldMapping("DiscountEntity", "Canceled", "Canceled", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			this.AddElementFieldMapping("DiscountEntity", "Comment", "Comment", true, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			// DuesId maps to the nullable Integer column DuesID, so a Discount can be saved
			// without a dues value.
			this.AddElementFieldMapping("DiscountEntity", "DuesId", "DuesID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			// Id is an identity filled through "@@IDENTITY" after insert, the same as in
			// Contracts, Cost and the other identity-keyed entities.
			this.AddElementFieldMapping("DiscountEntity", "Id", "Id", false, "Integer", 0, 10, 0, true, "@@IDENTITY", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("DiscountEntity", "InsertDate", "InsertDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("DiscountEntity", "InsertPersonId", "InsertPersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("DiscountEntity", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 7);
			this.AddElementFieldMapping("DiscountEntity", "UpdateDate", "UpdateDate", true, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("DiscountEntity", "UpdatePersonId", "UpdatePersonID", true, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		#endregion
	}
}
