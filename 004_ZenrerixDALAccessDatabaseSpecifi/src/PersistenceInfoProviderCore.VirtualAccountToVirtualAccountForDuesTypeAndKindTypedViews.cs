/*
 * Registers, with the LLBLGen persistence info provider, how three typed views map onto database
 * objects: a virtual account list and two link sets that join a virtual account to a cost or dues
 * type and kind. Each init method first declares the element with its source object and field
 * count, then adds one mapping per column with a zero-based index. The count passed first equals
 * the number of field mappings that follow, and the indexes run from 0 to 8 without gaps.
 */
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	/// <summary>Provides database specific knowledge, like the mapping between an entity field and its database counterpart</summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		/// <summary>Init for mappings for the typed view: VirtualAccount</summary>
		private void InitVirtualAccount1TypedViewMappings()
		{
			// The first argument is the key that the field mappings below attach to, so each call
			// repeats it exactly. The source object is the VirtualAccounts table, and 9 is the
			// field count.
			this.AddElementMapping("VirtualAccount1TypedView", @"Zenrerix", @"Default", "VirtualAccounts", 9);
			// The arguments are the element name, field name, source column, nullability flag
			// (false throughout), database type name, size figures, identity flag, sequence name,
			// type converter (none), .NET type and field index.
			this.AddElementFieldMapping("VirtualAccount1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "Title", "Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "Description", "Description", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "InitialAmount", "InitialAmount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			// The insert and update dates are 10-character wide-text columns mapped to string, so
			// no date conversion happens in this mapping.
			this.AddElementFieldMapping("VirtualAccount1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			// The field names end in "Id" while the source columns end in "ID". The third argument
			// names the column, so renaming a column changes only that argument.
			this.AddElementFieldMapping("VirtualAccount1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("VirtualAccount1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}

		/// <summary>Init for mappings for the typed view: VirtualAccountForCostTypeAndKind</summary>
		private void InitVirtualAccountForCostTypeAndKind1TypedViewMappings()
		{
			// This view follows the same layout as the one above, but its source is the
			// VirtualAccountForCostTypeAndKind object, again with nine fields.
			this.AddElementMapping("VirtualAccountForCostTypeAndKind1TypedView", @"Zenrerix", @"Default", "VirtualAccountForCostTypeAndKind", 9);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			// These three integer columns hold the keys that tie one virtual account to a cost
			// type and a cost kind. Only the column mapping is declared here, not a relation.
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "VirtualAccountId", "VirtualAccountID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "CostTypeId", "CostTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "CostKindId", "CostKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("VirtualAccountForCostTypeAndKind1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}

		/// <summary>Init for mappings for the typed view: VirtualAccountForDuesTypeAndKind</summary>
		private void InitVirtualAccountForDuesTypeAndKind1TypedViewMappings()
		{
			// This view mirrors the cost mapping, with dues columns in slots 3 and 4. Its other
			// slots and types are identical.
			this.AddElementMapping("VirtualAccountForDuesTypeAndKind1TypedView", @"Zenrerix", @"Default", "VirtualAccountForDuesTypeAndKind", 9);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "Id", "Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "Active", "Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "VirtualAccountId", "VirtualAccountID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "DuesTypeId", "DuesTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "DuesKindId", "DuesKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "InsertDate", "InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "InsertPersonId", "InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "UpdateDate", "UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			// Index 8 closes the set of nine declared above. Adding a column means raising that
			// count and using index 9.
			this.AddElementFieldMapping("VirtualAccountForDuesTypeAndKind1TypedView", "UpdatePersonId", "UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
	}
}
