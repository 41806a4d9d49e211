/*
 * Registers, through the LLBLGen Pro persistence info base class, how eight typed views map onto
 * tables in the Zenrerix catalog's Default schema, with one private init method per view. Each
 * method first registers the view with AddElementMapping, giving its view name, catalog, schema,
 * source table and field count. It then adds one AddElementFieldMapping per field, keyed by the
 * same view name string, so a typo in that string would attach the field to a different or unknown
 * element. Field indices run from zero up to the count minus one, so the count and the field list
 * must change together. Every field here is non-nullable and non-identity, has no sequence name
 * and no type converter, and uses OleDbType member names such as VarWChar and Integer for its
 * database type.
 */
using System;
using System.Linq;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.DatabaseSpecific
{
	// __LLBLGENPRO_USER_CODE_REGION_START PersistenceInfoProviderCodeNamespace
	// __LLBLGENPRO_USER_CODE_REGION_END
	/// <summary>Class which is used to provide the Persistence Information</summary>
	internal partial class PersistenceInfoProviderCore : PersistenceInfoProviderBase
	{
		#region Init methods

		// __LLBLGENPRO_USER_CODE_REGION_START CodePiPCCustomInitCode
		// __LLBLGENPRO_USER_CODE_REGION_END

		/// <summary>Init the TypedView mappings for location PenaltyProfile1</summary>
		private void InitPenaltyProfile1TypedViewMappings()
		{
			// The final 33 is the number of fields in this view and matches the mappings below,
			// whose indices run from 0 to 32. Adding or removing a column means updating this
			// count and renumbering the last argument of every field after it.
			this.AddElementMapping("PenaltyProfile1TypedView", @"Zenrerix", @"Default", @"PenaltyProfile", 33);
			// Arguments in order: view name (must equal the one registered above), field name used
			// in code, source column name in the table, nullable flag, database type, maximum
			// length, two numeric size figures, identity flag, sequence name, type converter, .NET
			// type and field index. For Integer the size figures are 10 and 0, and the mapped type
			// is Int32.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			// Text columns (VarWChar) put their character limit in the length slot and zero in
			// both size slots. Numeric columns such as Id do the reverse, with length zero and a
			// nonzero size.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Title", @"Title", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			// This LongVarWChar column records 536870911 as its length, far above the 255 used for
			// ordinary text columns, but both kinds still map to string.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Description", @"Description", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 2);
			// Flag columns like Active map to bool. Every Boolean column here records 2 in the
			// length slot and zero in both size slots.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Active", @"Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 3);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "NopenaltyForEmptyUnits", @"NopenaltyForEmptyUnits", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "OnlyForLastDues", @"OnlyForLastDues", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 5);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "AfterSpecifiedDeadline", @"AfterSpecifiedDeadline", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			// PaymentDeadlineDays is SmallInt mapped to Int16, so its values must fit in
			// -32768..32767. A day count of 40000 could not be held by this field.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "PaymentDeadlineDays", @"PaymentDeadlineDays", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 7);
			// MonthlyOrDaily is text limited to length 1 but mapped to string, not char, so
			// callers handle it as a one-character string.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "MonthlyOrDaily", @"MonthlyOrDaily", false, "VarWChar", 1, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "AmountOn", @"AmountOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 9);
			// Amount is Double with size 15, mapped to System.Double, while Percent below is
			// Single with size 7, mapped to System.Single. In C# arithmetic that mixes them, the
			// float is widened to double.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Amount", @"Amount", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 10);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "PercentOn", @"PercentOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 11);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "Percent", @"Percent", false, "Single", 0, 7, 0, false, "", null, typeof(System.Single), 12);
			// Each ...On flag sits next to its value column, as with NumberOfOccurrenceOn and
			// NumberOfOccurrence. The mapping ties the two together in no way: each is its own
			// field with its own index.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "NumberOfOccurrenceOn", @"NumberOfOccurrenceOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 13);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "NumberOfOccurrence", @"NumberOfOccurrence", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 14);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "MaxForEndOfMonthOn", @"MaxForEndOfMonthOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 15);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "MaxForEndOfYearOn", @"MaxForEndOfYearOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 16);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidDateFromOn", @"ValidDateFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 17);
			// ValidDateFrom, like every date column in these views, is VarWChar of length 10
			// mapped to string. Dates therefore come and go as text rather than DateTime, and any
			// ordering of them follows their text form.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidDateFrom", @"ValidDateFrom", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 18);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidDateToOn", @"ValidDateToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 19);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidDateTo", @"ValidDateTo", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 20);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidAmountFromOn", @"ValidAmountFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 21);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidAmountFrom", @"ValidAmountFrom", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 22);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidAmountToOn", @"ValidAmountToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 23);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "ValidAmountTo", @"ValidAmountTo", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 24);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "TotalDuesFromOn", @"TotalDuesFromOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 25);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "TotalDuesFrom", @"TotalDuesFrom", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 26);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "TotalDuesToOn", @"TotalDuesToOn", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 27);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "TotalDuesTo", @"TotalDuesTo", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 28);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 29);
			// The field name InsertPersonId differs in case from the source column InsertPersonID.
			// The third argument must match the table column, while the second is the name code
			// uses.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 30);
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 31);
			// Index 32 is the last one and must stay one less than the count of 33 passed to
			// AddElementMapping.
			this.AddElementFieldMapping("PenaltyProfile1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 32);
		}
		/// <summary>Init the TypedView mappings for location PenaltyProfileForDuesTypeAndKindInGroup1</summary>
		private void InitPenaltyProfileForDuesTypeAndKindInGroup1TypedViewMappings()
		{
			// The source table name is plural, PenaltyProfileForDuesTypeAndKindInGroups, while the
			// view name is singular; only the fourth argument has to match the database. The count
			// of 10 covers indices 0 to 9.
			this.AddElementMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", @"Zenrerix", @"Default", @"PenaltyProfileForDuesTypeAndKindInGroups", 10);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "Id", @"Id", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "Active", @"Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 1);
			// PenaltyProfileId, DuesTypeId, DuesKindId and GroupId are plain Int32 fields. This
			// mapping records no relation between them and the other views.
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "PenaltyProfileId", @"PenaltyProfileID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "DuesTypeId", @"DuesTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "DuesKindId", @"DuesKindID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "GroupId", @"GroupID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("PenaltyProfileForDuesTypeAndKindInGroup1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
		}
		/// <summary>Init the TypedView mappings for location PenaltyRecordingTimeType1</summary>
		private void InitPenaltyRecordingTimeType1TypedViewMappings()
		{
			// This is the smallest view here, with two fields, so the count is 2 and the indices
			// are 0 and 1.
			this.AddElementMapping("PenaltyRecordingTimeType1TypedView", @"Zenrerix", @"Default", @"PenaltyRecordingTimeType", 2);
			// Id uses UnsignedTinyInt mapped to System.Byte, so ids are limited to 0..255 and 256
			// would not fit, unlike the Int32 ids of the other views.
			this.AddElementFieldMapping("PenaltyRecordingTimeType1TypedView", "Id", @"Id", false, "UnsignedTinyInt", 0, 3, 0, false, "", null, typeof(System.Byte), 0);
			this.AddElementFieldMapping("PenaltyRecordingTimeType1TypedView", "Title", @"Title", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 1);
		}
		/// <summary>Init the TypedView mappings for location Person1</summary>
		private void InitPerson1TypedViewMappings()
		{
			// Person1TypedView reads the Persons table, and its count of 34 matches indices 0
			// through 33.
			this.AddElementMapping("Person1TypedView", @"Zenrerix", @"Default", @"Persons", 34);
			// Here the source column is ID while the field is Id. PersonAsset, PersonAssetType and
			// PersonUnit follow the same pattern, whereas PenaltyProfile uses Id for both.
			this.AddElementFieldMapping("Person1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("Person1TypedView", "Name", @"Name", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("Person1TypedView", "Mobile1", @"Mobile1", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			// Names ending in an underscore, such as CountPerson_, keep the underscore in both the
			// field name and the source column.
			this.AddElementFieldMapping("Person1TypedView", "CountPerson_", @"CountPerson_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("Person1TypedView", "Credit", @"Credit", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 4);
			this.AddElementFieldMapping("Person1TypedView", "IsOwner_", @"IsOwner_", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 5);
			// UnitId_ here is text of length 255, and PersonUnit1TypedView also has a text UnitId_
			// plus a separate Int32 UnitIdnew. Values from these UnitId_ fields are strings, not
			// integers.
			this.AddElementFieldMapping("Person1TypedView", "UnitId_", @"UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 6);
			this.AddElementFieldMapping("Person1TypedView", "GroupId_", @"GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 7);
			this.AddElementFieldMapping("Person1TypedView", "Active_", @"Active_", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 8);
			this.AddElementFieldMapping("Person1TypedView", "EntryDate_", @"EntryDate_", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 9);
			this.AddElementFieldMapping("Person1TypedView", "EndDate_", @"EndDate_", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 10);
			this.AddElementFieldMapping("Person1TypedView", "OwnerId_", @"OwnerID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 11);
			this.AddElementFieldMapping("Person1TypedView", "UserName", @"UserName", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 12);
			this.AddElementFieldMapping("Person1TypedView", "Password", @"Password", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("Person1TypedView", "RealState_", @"RealState_", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 14);
			// The field Email maps to the lowercase source column email. Only the source column
			// name has to follow the table's spelling.
			this.AddElementFieldMapping("Person1TypedView", "Email", @"email", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 15);
			this.AddElementFieldMapping("Person1TypedView", "Phone", @"Phone", false, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 16);
			this.AddElementFieldMapping("Person1TypedView", "Mobile2", @"Mobile2", false, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 17);
			this.AddElementFieldMapping("Person1TypedView", "EmergencyPhone", @"EmergencyPhone", false, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 18);
			this.AddElementFieldMapping("Person1TypedView", "EmergencyMobile", @"EmergencyMobile", false, "VarWChar", 20, 0, 0, false, "", null, typeof(System.String), 19);
			this.AddElementFieldMapping("Person1TypedView", "EmergencyAddress", @"EmergencyAddress", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 20);
			this.AddElementFieldMapping("Person1TypedView", "MalekLivingAddress", @"MalekLivingAddress", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 21);
			// CodeMelli is text capped at length 10 and mapped to string, so its value is kept
			// character for character, leading zeros included.
			this.AddElementFieldMapping("Person1TypedView", "CodeMelli", @"CodeMelli", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 22);
			this.AddElementFieldMapping("Person1TypedView", "Job", @"Job", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 23);
			this.AddElementFieldMapping("Person1TypedView", "ContractStartDate", @"ContractStartDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 24);
			this.AddElementFieldMapping("Person1TypedView", "ContractEndDate", @"ContractEndDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 25);
			// Comment here is LongVarWChar with the large length. The Comment fields of
			// PersonAsset and PersonAssetType are VarWChar limited to 255.
			this.AddElementFieldMapping("Person1TypedView", "Comment", @"Comment", false, "LongVarWChar", 536870911, 0, 0, false, "", null, typeof(System.String), 26);
			this.AddElementFieldMapping("Person1TypedView", "BankAccount", @"BankAccount", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 27);
			this.AddElementFieldMapping("Person1TypedView", "PersonCode", @"PersonCode", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 28);
			// InitialCredit, like Credit above, is Double with size 15, mapped to System.Double.
			this.AddElementFieldMapping("Person1TypedView", "InitialCredit", @"InitialCredit", false, "Double", 0, 15, 0, false, "", null, typeof(System.Double), 29);
			this.AddElementFieldMapping("Person1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 30);
			this.AddElementFieldMapping("Person1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 31);
			this.AddElementFieldMapping("Person1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 32);
			// The last index is 33, one less than the count of 34 registered for this view.
			this.AddElementFieldMapping("Person1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 33);
		}
		/// <summary>Init the TypedView mappings for location PersonAsset1</summary>
		private void InitPersonAsset1TypedViewMappings()
		{
			// The count of 9 covers indices 0 to 8, ending with the four Insert/Update fields.
			this.AddElementMapping("PersonAsset1TypedView", @"Zenrerix", @"Default", @"PersonAsset", 9);
			this.AddElementFieldMapping("PersonAsset1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PersonAsset1TypedView", "AssetTypeId", @"AssetTypeID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("PersonAsset1TypedView", "PersonUnitId", @"PersonUnitID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 2);
			this.AddElementFieldMapping("PersonAsset1TypedView", "Number", @"Number", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 3);
			// This Comment is ordinary VarWChar text limited to 255, unlike the long text Comment
			// of Person1TypedView.
			this.AddElementFieldMapping("PersonAsset1TypedView", "Comment", @"Comment", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("PersonAsset1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PersonAsset1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
			this.AddElementFieldMapping("PersonAsset1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("PersonAsset1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 8);
		}
		/// <summary>Init the TypedView mappings for location PersonAssetType1</summary>
		private void InitPersonAssetType1TypedViewMappings()
		{
			// PersonAssetType1TypedView has 7 fields: Id, Name, Comment and the four Insert/Update
			// fields found in most views here.
			this.AddElementMapping("PersonAssetType1TypedView", @"Zenrerix", @"Default", @"PersonAssetType", 7);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "Name", @"Name", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 1);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "Comment", @"Comment", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 3);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 4);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 5);
			this.AddElementFieldMapping("PersonAssetType1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 6);
		}
		/// <summary>Init the TypedView mappings for location PersonRole1</summary>
		private void InitPersonRole1TypedViewMappings()
		{
			// PersonRole has no Id field. The count of 6 covers PersonId, RoleId and the four
			// Insert/Update fields.
			this.AddElementMapping("PersonRole1TypedView", @"Zenrerix", @"Default", @"PersonRole", 6);
			// PersonId takes index 0 here because there is no Id column ahead of it.
			this.AddElementFieldMapping("PersonRole1TypedView", "PersonId", @"PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PersonRole1TypedView", "RoleId", @"RoleID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			this.AddElementFieldMapping("PersonRole1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PersonRole1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PersonRole1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 4);
			this.AddElementFieldMapping("PersonRole1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
		}
		/// <summary>Init the TypedView mappings for location PersonUnit1</summary>
		private void InitPersonUnit1TypedViewMappings()
		{
			// The count of 17 matches indices 0 to 16.
			this.AddElementMapping("PersonUnit1TypedView", @"Zenrerix", @"Default", @"PersonUnit", 17);
			this.AddElementFieldMapping("PersonUnit1TypedView", "Id", @"ID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 0);
			this.AddElementFieldMapping("PersonUnit1TypedView", "PersonId", @"PersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 1);
			// This UnitId_ is text of length 255, the same type as UnitId_ in Person1TypedView.
			this.AddElementFieldMapping("PersonUnit1TypedView", "UnitId_", @"UnitID_", false, "VarWChar", 255, 0, 0, false, "", null, typeof(System.String), 2);
			this.AddElementFieldMapping("PersonUnit1TypedView", "GroupId_", @"GroupID_", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 3);
			this.AddElementFieldMapping("PersonUnit1TypedView", "IsOwner", @"IsOwner", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 4);
			this.AddElementFieldMapping("PersonUnit1TypedView", "PersonCount", @"PersonCount", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 5);
			this.AddElementFieldMapping("PersonUnit1TypedView", "Active", @"Active", false, "Boolean", 2, 0, 0, false, "", null, typeof(System.Boolean), 6);
			this.AddElementFieldMapping("PersonUnit1TypedView", "EntryDate", @"EntryDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 7);
			this.AddElementFieldMapping("PersonUnit1TypedView", "EndDate", @"EndDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 8);
			this.AddElementFieldMapping("PersonUnit1TypedView", "OwnerId", @"OwnerID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 9);
			this.AddElementFieldMapping("PersonUnit1TypedView", "RealState", @"RealState", false, "VarWChar", 50, 0, 0, false, "", null, typeof(System.String), 10);
			// Portion is SmallInt mapped to Int16, so it holds whole numbers in -32768..32767.
			this.AddElementFieldMapping("PersonUnit1TypedView", "Portion", @"Portion", false, "SmallInt", 0, 5, 0, false, "", null, typeof(System.Int16), 11);
			// The field name UnitIdnew and the source column UnitIDNew differ in case, and each
			// must stay as written in its own slot. Unlike the text UnitId_, this field is an
			// Int32.
			this.AddElementFieldMapping("PersonUnit1TypedView", "UnitIdnew", @"UnitIDNew", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 12);
			this.AddElementFieldMapping("PersonUnit1TypedView", "InsertDate", @"InsertDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 13);
			this.AddElementFieldMapping("PersonUnit1TypedView", "InsertPersonId", @"InsertPersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 14);
			this.AddElementFieldMapping("PersonUnit1TypedView", "UpdateDate", @"UpdateDate", false, "VarWChar", 10, 0, 0, false, "", null, typeof(System.String), 15);
			// This is the final field, at index 16, one less than the count of 17 registered for
			// PersonUnit1TypedView.
			this.AddElementFieldMapping("PersonUnit1TypedView", "UpdatePersonId", @"UpdatePersonID", false, "Integer", 0, 10, 0, false, "", null, typeof(System.Int32), 16);
		}

		#endregion
    }
}
