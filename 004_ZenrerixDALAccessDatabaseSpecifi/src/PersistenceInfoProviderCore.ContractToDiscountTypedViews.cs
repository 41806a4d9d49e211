/*
 * Registers, with the metadata kept by the base class, how nine typed views map onto database
 * objects. Each private initializer first declares the element with its catalog, schema, source
 * object name and field count. It then adds one field mapping per column, giving the field name,
 * source column name, nullability, database type, length, precision, scale, identity settings,
 * converter, .NET type and zero-based index. The methods share no state of their own, and being
 * private they are reached only from elsewhere in this partial class. In each method the field
 * indexes run without gaps from zero to one less than the declared count, so adding or removing a
 * field means changing the count and the indexes together.
 */
namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>
	/// Singleton implementation of the PersistenceInfoProvider object. This class is the single object containing
	/// the meta-data used at runtime to map elements and their fields onto database objects.
	/// </summary>
	internal partial class PersistenceInfoProviderCore : SD.LLBLGen.Pro.ORMSupportClasses.PersistenceInfoProviderBase
	{
		#region Private initializers for TypedViews

		/// <summary>Initializes the meta data mappings for typed view 'Contract1TypedView'.</summary>
		private void InitContract1TypedViewMappings()
		{
			// The fifth argument is the field count for the element. Here it is 16, matching the
			// sixteen field mappings that follow, whose final arguments run from 0 to 15. The
			// fourth argument, Contracts, is the database object read, which differs from the
			// element name used as the lookup key in every later call.
			base.AddElementMapping("Contract1TypedView", @"Zenrerix", @"Default", "Contracts", 16);
			// Every field mapping in these methods passes false for source-column nullability and
			// for identity, an empty sequence name and a null type converter. Here the element
			// field name Id and the source column name Id coincide, but the two are passed
			// separately and need not match.
			base.AddElementFieldMapping("Contract1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("Contract1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			// Date-like columns such as this one are declared as VarWChar with a length of 10 and
			// mapped to System.String, so the view exposes the stored text as a string rather than
			// a DateTime. Length is set for character types, while precision and scale stay 0.
			base.AddElementFieldMapping("Contract1TypedView", "StartDate", "StartDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("Contract1TypedView", "EndDate", "EndDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			// The element field name ends in Id while the source column name ends in ID. The third
			// argument is the column name used against the database, so the two spellings are held
			// independently.
			base.AddElementFieldMapping("Contract1TypedView", "ContractTypeId", "ContractTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("Contract1TypedView", "ProjectId", "ProjectID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			// Boolean columns are given a length of 2 with precision and scale of 0, and they map
			// to System.Boolean.
			base.AddElementFieldMapping("Contract1TypedView", "HaveReminder", "HaveReminder", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			base.AddElementFieldMapping("Contract1TypedView", "ContractorId", "ContractorID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			// Numeric columns set length to 0 and put a digit count in precision. Double is given
			// 15, and Integer is given 10, which matches Int32, whose maximum of 2,147,483,647 has
			// ten digits.
			base.AddElementFieldMapping("Contract1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 8);
			// SmallInt is given precision 5 and maps to System.Int16, whose maximum of 32,767 has
			// five digits.
			base.AddElementFieldMapping("Contract1TypedView", "PaymentsNumber", "PaymentsNumber", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 9);
			base.AddElementFieldMapping("Contract1TypedView", "PaymentsAmount", "PaymentsAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 10);
			base.AddElementFieldMapping("Contract1TypedView", "PeriodicServicesDays", "PeriodicServicesDays", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 11);
			// The audit columns at indexes 12 to 15 follow the same pattern as the other views:
			// insert and update dates as 10-character strings, and insert and update person IDs as
			// Int32.
			base.AddElementFieldMapping("Contract1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 12);
			base.AddElementFieldMapping("Contract1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
			base.AddElementFieldMapping("Contract1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 14);
			base.AddElementFieldMapping("Contract1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 15);
		}

		/// <summary>Initializes the meta data mappings for typed view 'ContractPeriodicService1TypedView'.</summary>
		private void InitContractPeriodicService1TypedViewMappings()
		{
			// Declares 8 fields, matching the indexes 0 to 7 used below, over the
			// ContractPeriodicServices object.
			base.AddElementMapping("ContractPeriodicService1TypedView", @"Zenrerix", @"Default", "ContractPeriodicServices", 8);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "ServiceDate", "ServiceDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 1);
			// LongVarWChar columns are given a far larger length than the 255 used for VarWChar
			// text columns such as Title, and they still map to System.String.
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "Description", "Description", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 2);
			// The ContractID column is carried as a plain Int32 field. No relation to the contract
			// view is declared in this method.
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "ContractId", "ContractID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("ContractPeriodicService1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
		}

		/// <summary>Initializes the meta data mappings for typed view 'ContractType1TypedView'.</summary>
		private void InitContractType1TypedViewMappings()
		{
			// Declares 9 fields over the ContractType object, matching the indexes 0 to 8 below.
			base.AddElementMapping("ContractType1TypedView", @"Zenrerix", @"Default", "ContractType", 9);
			base.AddElementFieldMapping("ContractType1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("ContractType1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			// Mandatory and HaveReminder, the next field, are both Boolean columns with the length
			// of 2 used throughout.
			base.AddElementFieldMapping("ContractType1TypedView", "Mandatory", "Mandatory", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 2);
			base.AddElementFieldMapping("ContractType1TypedView", "HaveReminder", "HaveReminder", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			base.AddElementFieldMapping("ContractType1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			base.AddElementFieldMapping("ContractType1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			base.AddElementFieldMapping("ContractType1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("ContractType1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("ContractType1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}

		/// <summary>Initializes the meta data mappings for typed view 'Cost1TypedView'.</summary>
		private void InitCost1TypedViewMappings()
		{
			// Cost1TypedView is the widest element here. It declares 27 fields, and the mappings
			// below use every index from 0 to 26 exactly once.
			base.AddElementMapping("Cost1TypedView", @"Zenrerix", @"Default", "Cost", 27);
			// Indexes follow the order in which the mappings list the columns, not key order, so
			// CostKindId takes index 0 here and Id only comes at index 6.
			base.AddElementFieldMapping("Cost1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("Cost1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			base.AddElementFieldMapping("Cost1TypedView", "CostDate", "CostDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("Cost1TypedView", "StartDate", "StartDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("Cost1TypedView", "FinishDate", "FinishDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("Cost1TypedView", "Comment", "Comment", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 5);
			// The element field Id is read from a column spelled in lower case as id. Changing
			// either string changes only its own side of the mapping.
			base.AddElementFieldMapping("Cost1TypedView", "Id", "id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			// The trailing underscore is kept in both the field name and the column name, so code
			// that refers to this field must use AccountId_ with the underscore.
			base.AddElementFieldMapping("Cost1TypedView", "AccountId_", "AccountID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("Cost1TypedView", "GroupId", "GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			// A VarWChar column with a length of 20, shorter than the 255 used for the other text
			// fields in this view.
			base.AddElementFieldMapping("Cost1TypedView", "GroupUsage", "GroupUsage", false, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 9);
			base.AddElementFieldMapping("Cost1TypedView", "Paid", "Paid", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 10);
			base.AddElementFieldMapping("Cost1TypedView", "PaidDate", "PaidDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			base.AddElementFieldMapping("Cost1TypedView", "MoneyT", "MoneyT", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 12);
			// The field Contractor holds an Int32 column under a name without an Id suffix, unlike
			// the ContractorId fields in the other views.
			base.AddElementFieldMapping("Cost1TypedView", "Contractor", "Contractor", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 13);
			base.AddElementFieldMapping("Cost1TypedView", "ProjectId", "ProjectID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			base.AddElementFieldMapping("Cost1TypedView", "Subscription", "Subscription", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 15);
			base.AddElementFieldMapping("Cost1TypedView", "ConsumptionAmount", "ConsumptionAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 16);
			base.AddElementFieldMapping("Cost1TypedView", "Branch", "Branch", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 17);
			base.AddElementFieldMapping("Cost1TypedView", "ContractId", "ContractID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 18);
			// Divided and DividedBySystem, at index 21, are separate Boolean columns, each mapped
			// on its own.
			base.AddElementFieldMapping("Cost1TypedView", "Divided", "Divided", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19);
			base.AddElementFieldMapping("Cost1TypedView", "DivisionDate", "DivisionDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 20);
			base.AddElementFieldMapping("Cost1TypedView", "DividedBySystem", "DividedBySystem", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 21);
			base.AddElementFieldMapping("Cost1TypedView", "DivisionDescription", "DivisionDescription", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 22);
			base.AddElementFieldMapping("Cost1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 23);
			base.AddElementFieldMapping("Cost1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 24);
			base.AddElementFieldMapping("Cost1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 25);
			base.AddElementFieldMapping("Cost1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 26);
		}

		/// <summary>Initializes the meta data mappings for typed view 'CostKind1TypedView'.</summary>
		private void InitCostKind1TypedViewMappings()
		{
			// Declares 11 fields over the CostKind object, matching the indexes 0 to 10 below.
			base.AddElementMapping("CostKind1TypedView", @"Zenrerix", @"Default", "CostKind", 11);
			base.AddElementFieldMapping("CostKind1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("CostKind1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			// A field named Group is mapped to a column of the same name. The name is passed as a
			// quoted string, so it is only data here.
			base.AddElementFieldMapping("CostKind1TypedView", "Group", "Group", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("CostKind1TypedView", "TopGroup", "TopGroup", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("CostKind1TypedView", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
			base.AddElementFieldMapping("CostKind1TypedView", "ContractorId", "ContractorID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("CostKind1TypedView", "CostTypeId", "CostTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			base.AddElementFieldMapping("CostKind1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("CostKind1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
			base.AddElementFieldMapping("CostKind1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			base.AddElementFieldMapping("CostKind1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
		}

		/// <summary>Initializes the meta data mappings for typed view 'CostPriceRange1TypedView'.</summary>
		private void InitCostPriceRange1TypedViewMappings()
		{
			// Declares 10 fields over the CostPriceRange object, matching the indexes 0 to 9
			// below.
			base.AddElementMapping("CostPriceRange1TypedView", @"Zenrerix", @"Default", "CostPriceRange", 10);
			// The column name is ID in capitals here, while the element field stays Id as in the
			// other views.
			base.AddElementFieldMapping("CostPriceRange1TypedView", "Id", "ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// RangeFrom and RangeTo, at index 3, are both Double columns with precision 15. The
			// mapping sets no rule that relates one to the other.
			base.AddElementFieldMapping("CostPriceRange1TypedView", "RangeFrom", "RangeFrom", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 2);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "RangeTo", "RangeTo", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 3);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "SubtractionItem", "SubtractionItem", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 5);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("CostPriceRange1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}

		/// <summary>Initializes the meta data mappings for typed view 'CostType1TypedView'.</summary>
		private void InitCostType1TypedViewMappings()
		{
			// CostType1TypedView is the narrowest element. It declares 6 fields, Id and Title plus
			// the four audit columns, at indexes 0 to 5.
			base.AddElementMapping("CostType1TypedView", @"Zenrerix", @"Default", "CostType", 6);
			base.AddElementFieldMapping("CostType1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("CostType1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			base.AddElementFieldMapping("CostType1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("CostType1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			base.AddElementFieldMapping("CostType1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			base.AddElementFieldMapping("CostType1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}

		/// <summary>Initializes the meta data mappings for typed view 'CreditLock1TypedView'.</summary>
		private void InitCreditLock1TypedViewMappings()
		{
			// Declares 15 fields over the CreditLock object, matching the indexes 0 to 14 below.
			base.AddElementMapping("CreditLock1TypedView", @"Zenrerix", @"Default", "CreditLock", 15);
			// Like Cost1TypedView, this view maps the field Id to a lower-case id column.
			base.AddElementFieldMapping("CreditLock1TypedView", "Id", "id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("CreditLock1TypedView", "PersonId", "PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			base.AddElementFieldMapping("CreditLock1TypedView", "GroupId_", "GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			// UnitId_ is a VarWChar column of length 30 that maps to String. UnitIdnew, at index
			// 10, is a separate Integer column, so the two fields hold unit values of different
			// types.
			base.AddElementFieldMapping("CreditLock1TypedView", "UnitId_", "UnitID_", false, "VarWChar", 30, 0, 0, false, "", null, typeof(System.String), 3);
			base.AddElementFieldMapping("CreditLock1TypedView", "PersonUnitId", "PersonUnitID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			// UnsignedTinyInt is given precision 3 and maps to System.Byte, whose maximum of 255
			// has three digits. It is the only byte-typed field in these mappings.
			base.AddElementFieldMapping("CreditLock1TypedView", "LockType", "LockType", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 5);
			base.AddElementFieldMapping("CreditLock1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 6);
			base.AddElementFieldMapping("CreditLock1TypedView", "LockDate", "LockDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			base.AddElementFieldMapping("CreditLock1TypedView", "UnlockDate", "UnlockDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("CreditLock1TypedView", "UnlockReason", "UnlockReason", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 9);
			// The field name UnitIdnew and the column name UnitIDNew differ in letter case, and
			// the column name is the spelling passed for the database side.
			base.AddElementFieldMapping("CreditLock1TypedView", "UnitIdnew", "UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 10);
			base.AddElementFieldMapping("CreditLock1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 11);
			base.AddElementFieldMapping("CreditLock1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			base.AddElementFieldMapping("CreditLock1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			base.AddElementFieldMapping("CreditLock1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
		}

		/// <summary>Initializes the meta data mappings for typed view 'Discount1TypedView'.</summary>
		private void InitDiscount1TypedViewMappings()
		{
			// Declares 10 fields over the Discount object, matching the indexes 0 to 9 below.
			base.AddElementMapping("Discount1TypedView", @"Zenrerix", @"Default", "Discount", 10);
			base.AddElementFieldMapping("Discount1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			base.AddElementFieldMapping("Discount1TypedView", "Amount", "Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 1);
			// Comment here is a VarWChar column of length 255, whereas Cost1TypedView maps its
			// Comment field as LongVarWChar. Two fields with the same name can therefore have
			// different types in different views.
			base.AddElementFieldMapping("Discount1TypedView", "Comment", "Comment", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			base.AddElementFieldMapping("Discount1TypedView", "Canceled", "Canceled", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			base.AddElementFieldMapping("Discount1TypedView", "IsSystematic", "IsSystematic", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
			// DuesID is mapped as a plain Int32 column. No relation to another element is declared
			// in this method.
			base.AddElementFieldMapping("Discount1TypedView", "DuesId", "DuesID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			base.AddElementFieldMapping("Discount1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			base.AddElementFieldMapping("Discount1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			base.AddElementFieldMapping("Discount1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			base.AddElementFieldMapping("Discount1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}

		#endregion
	}
}
