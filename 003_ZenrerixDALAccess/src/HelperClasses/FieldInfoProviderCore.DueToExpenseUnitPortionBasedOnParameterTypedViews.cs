/*
 * Registers runtime field metadata for ten typed views through the LLBLGen Pro field-info base
 * class, with one private method per view. Each method first ties a field-index enum type to the
 * view's element name. It then adds one entry per column giving the element name, field name, .NET
 * type, four flags, the enum index, a length, a scale and a precision. The element name string is
 * the key every entry of a view shares. The methods keep no state of their own and do not call one
 * another, and what they produce is held by the inherited Add methods.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	using System;
	using SD.LLBLGen.Pro.ORMSupportClasses;
			/// <summary>Field Information Provider, provides meta data at runtime for fields in the database.</summary>
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		/// <summary>
		/// Builds the metadata for the Due1TypedView element. Because the method is private, only
		/// code inside FieldInfoProviderCore can run it. The element name literal is repeated in
		/// every call below, so renaming the view means changing all of them together; a single
		/// mismatched literal would file that field under a different element.
		/// </summary>
		private void InitDue1TypedViewInfos()
		{
			// Maps the element name to the Due1FieldIndex enum type. The enum cast in each later
			// call supplies the field's index, so the order of these calls does not set a field's
			// position.
			this.AddFieldIndexEnumForElementName(typeof(Due1FieldIndex), "Due1TypedView");
			// In LLBLGen's argument order the four flags are primary key, read-only, nullable and
			// foreign key. Every field in this file passes false, false, true, false, so each one
			// is marked nullable and none is a key or read-only. The three trailing numbers are
			// length, scale and precision. For this Int32 entry they are 0, 0, 10: no length and a
			// precision of ten digits.
			this.AddElementFieldInfo("Due1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)Due1FieldIndex.Id, 0, 0, 10);
			// String entries carry their size in the length slot and pass 0 for both scale and
			// precision. Here the length is 255.
			this.AddElementFieldInfo("Due1TypedView", "AdditionalTitle", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.AdditionalTitle, 255, 0, 0);
			// Date-named columns such as DuesDate are typed System.String with length 10, so they
			// reach the view as text of at most ten characters rather than as DateTime values.
			// PaidDate and PaymentDeadline below follow the same pattern.
			this.AddElementFieldInfo("Due1TypedView", "DuesDate", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.DuesDate, 10, 0, 0);
			// Boolean entries in this file pass length 2, scale 0 and precision 0. The same triple
			// recurs for every System.Boolean field in all ten views.
			this.AddElementFieldInfo("Due1TypedView", "Paid", typeof(System.Boolean), false, false, true, false,  (int)Due1FieldIndex.Paid, 2, 0, 0);
			// Double entries pass length 0, scale 0 and precision 15, so the size sits in the
			// precision slot. Amount and PaidAmount here are Nullable<Double>, unlike the plain
			// Double Amount registered for ExpenseUnitPortionBasedOnParameter1TypedView.
			this.AddElementFieldInfo("Due1TypedView", "Amount", typeof(Nullable<System.Double>), false, false, true, false,  (int)Due1FieldIndex.Amount, 0, 0, 15);
			this.AddElementFieldInfo("Due1TypedView", "PaidAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)Due1FieldIndex.PaidAmount, 0, 0, 15);
			this.AddElementFieldInfo("Due1TypedView", "PaidDate", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.PaidDate, 10, 0, 0);
			// UnitIdnew is a Nullable<Int32> here. ExpenseTypeUnit1TypedView registers both this
			// name and a separate string field named UnitId_.
			this.AddElementFieldInfo("Due1TypedView", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.UnitIdnew, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "PersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.PersonId, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "PersonUnitId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.PersonUnitId, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "IsSystematic", typeof(System.Boolean), false, false, true, false,  (int)Due1FieldIndex.IsSystematic, 2, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "Shared", typeof(System.Boolean), false, false, true, false,  (int)Due1FieldIndex.Shared, 2, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "NoPenalty", typeof(System.Boolean), false, false, true, false,  (int)Due1FieldIndex.NoPenalty, 2, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "Comments", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.Comments, 255, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "DuesKindId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.DuesKindId, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "CostId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.CostId, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "PaymentDeadline", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.PaymentDeadline, 10, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "GroupId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.GroupId, 0, 0, 10);
			// These four closing fields are InsertDate, InsertPersonId, UpdateDate and
			// UpdatePersonId: two string dates of length 10 and two Nullable<Int32> ids with
			// precision 10. The same quartet ends eight of the ten views, but not
			// DuesPenaltyProfileStatu1TypedView or ExpenseTypeUnit1TypedView.
			this.AddElementFieldInfo("Due1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("Due1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)Due1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("Due1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)Due1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for DuesKind1TypedView: an Int32 Id, three 255-length strings, two
		/// booleans, a nullable DuesTypeId and the four insert/update fields.
		/// </summary>
		private void InitDuesKind1TypedViewInfos()
		{
			// Binds DuesKind1FieldIndex to this element name. Every AddElementFieldInfo call below
			// must cast from this same enum for the indices to line up with it.
			this.AddFieldIndexEnumForElementName(typeof(DuesKind1FieldIndex), "DuesKind1TypedView");
			this.AddElementFieldInfo("DuesKind1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)DuesKind1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("DuesKind1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)DuesKind1FieldIndex.Title, 255, 0, 0);
			// Group and TopGroup are plain strings of length 255, not ids. Grouping by number in
			// other views goes through the separate Nullable<Int32> GroupId fields.
			this.AddElementFieldInfo("DuesKind1TypedView", "Group", typeof(System.String), false, false, true, false,  (int)DuesKind1FieldIndex.Group, 255, 0, 0);
			this.AddElementFieldInfo("DuesKind1TypedView", "TopGroup", typeof(System.String), false, false, true, false,  (int)DuesKind1FieldIndex.TopGroup, 255, 0, 0);
			this.AddElementFieldInfo("DuesKind1TypedView", "IsSystematic", typeof(System.Boolean), false, false, true, false,  (int)DuesKind1FieldIndex.IsSystematic, 2, 0, 0);
			this.AddElementFieldInfo("DuesKind1TypedView", "HavePenalty", typeof(System.Boolean), false, false, true, false,  (int)DuesKind1FieldIndex.HavePenalty, 2, 0, 0);
			// DuesTypeId is the only id-like field in this view besides Id and the two person ids.
			// Like them it is Nullable<Int32> with precision 10.
			this.AddElementFieldInfo("DuesKind1TypedView", "DuesTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesKind1FieldIndex.DuesTypeId, 0, 0, 10);
			this.AddElementFieldInfo("DuesKind1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)DuesKind1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("DuesKind1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesKind1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("DuesKind1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)DuesKind1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("DuesKind1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesKind1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for DuesPenaltyProfileStatu1TypedView, the name used exactly as
		/// spelled in both the enum type and the element string. Its five fields have no
		/// insert/update columns.
		/// </summary>
		private void InitDuesPenaltyProfileStatu1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(DuesPenaltyProfileStatu1FieldIndex), "DuesPenaltyProfileStatu1TypedView");
			this.AddElementFieldInfo("DuesPenaltyProfileStatu1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)DuesPenaltyProfileStatu1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("DuesPenaltyProfileStatu1TypedView", "DuesId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesPenaltyProfileStatu1FieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("DuesPenaltyProfileStatu1TypedView", "PenaltyProfileId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesPenaltyProfileStatu1FieldIndex.PenaltyProfileId, 0, 0, 10);
			// LastPenaltyDate follows the text-date rule of this file: System.String, length 10,
			// scale 0, precision 0.
			this.AddElementFieldInfo("DuesPenaltyProfileStatu1TypedView", "LastPenaltyDate", typeof(System.String), false, false, true, false,  (int)DuesPenaltyProfileStatu1FieldIndex.LastPenaltyDate, 10, 0, 0);
			// NumberOfOccurrence is stored as Nullable<Int32> with precision 10, the same settings
			// used for the id fields, even though it holds a count.
			this.AddElementFieldInfo("DuesPenaltyProfileStatu1TypedView", "NumberOfOccurrence", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesPenaltyProfileStatu1FieldIndex.NumberOfOccurrence, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for DuesType1TypedView. At six fields (Id, Title and the four
		/// insert/update fields) it is the smallest view in this file that still carries those
		/// audit columns.
		/// </summary>
		private void InitDuesType1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(DuesType1FieldIndex), "DuesType1TypedView");
			this.AddElementFieldInfo("DuesType1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)DuesType1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("DuesType1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)DuesType1FieldIndex.Title, 255, 0, 0);
			this.AddElementFieldInfo("DuesType1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)DuesType1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("DuesType1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesType1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("DuesType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)DuesType1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("DuesType1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)DuesType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for EncouragementProfile1TypedView, the largest view here with 35
		/// entries. Most of them come as a boolean ending in "On" followed by a
		/// Nullable&lt;Double&gt; of the same stem, for example PaidOnlineAmountOn then
		/// PaidOnlineAmount, each registered as a separate field with its own enum index.
		/// </summary>
		private void InitEncouragementProfile1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(EncouragementProfile1FieldIndex), "EncouragementProfile1TypedView");
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)EncouragementProfile1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)EncouragementProfile1FieldIndex.Title, 255, 0, 0);
			// PaidOnline, PaidToDate, EnoughCreditOn and GoodDealler are standalone booleans that
			// head their groups. Each is followed by Amount and Percent pairs that repeat the
			// boolean-plus-double layout.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidOnline", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidOnline, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidOnlineAmountOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidOnlineAmountOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidOnlineAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidOnlineAmount, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidOnlinePercentOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidOnlinePercentOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidOnlinePercent", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidOnlinePercent, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDate", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDate, 2, 0, 0);
			// PaidToDateDay is a Nullable<Int16>. Sixteen-bit integers in this file pass precision
			// 5, against 10 for Int32 and 3 for Byte.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDateDay", typeof(Nullable<System.Int16>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDateDay, 0, 0, 5);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDateAmountOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDateAmountOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDateAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDateAmount, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDatePercentOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDatePercentOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "PaidToDatePercent", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.PaidToDatePercent, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "EnoughCreditOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.EnoughCreditOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "EnoughCreditAmountOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.EnoughCreditAmountOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "EnoughCreditAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.EnoughCreditAmount, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "EnoughCreditPercentOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.EnoughCreditPercentOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "EnoughCreditPercent", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.EnoughCreditPercent, 0, 0, 15);
			// The GoodDealler stem is used exactly as spelled. It must stay identical between the
			// string field name and the EncouragementProfile1FieldIndex member, because the two
			// are written separately on each line.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDealler", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDealler, 2, 0, 0);
			// GoodDeallerMonths and GoodDeallerToDay are both Nullable<Int16> with precision 5,
			// the same settings as PaidToDateDay above.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerMonths", typeof(Nullable<System.Int16>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerMonths, 0, 0, 5);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerToDay", typeof(Nullable<System.Int16>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerToDay, 0, 0, 5);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerAmountOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerAmountOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerAmount, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerPercentOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerPercentOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "GoodDeallerPercent", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.GoodDeallerPercent, 0, 0, 15);
			// Description sits between the GoodDealler group and the MaxAmount/MaxPercent pairs.
			// Its call position does not affect its index, which comes from
			// EncouragementProfile1FieldIndex.Description.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)EncouragementProfile1FieldIndex.Description, 255, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "MaxAmountOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.MaxAmountOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "MaxAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.MaxAmount, 0, 0, 15);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "MaxPercentOn", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.MaxPercentOn, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "MaxPercent", typeof(Nullable<System.Double>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.MaxPercent, 0, 0, 15);
			// OnlyForWithoutDebtPerson is the last flag before the insert/update quartet. It uses
			// the boolean triple 2, 0, 0.
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "OnlyForWithoutDebtPerson", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfile1FieldIndex.OnlyForWithoutDebtPerson, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)EncouragementProfile1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)EncouragementProfile1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("EncouragementProfile1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfile1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for the view linking an encouragement profile to dues type, dues
		/// kind and group. It has an Id, an Active flag, four Nullable&lt;Int32&gt; reference ids
		/// and the four insert/update fields.
		/// </summary>
		private void InitEncouragementProfileForDuesTypeAndKindInGroup1TypedViewInfos()
		{
			// This element name is the longest literal in the file and is repeated on eleven
			// lines. A typo on any one of them would register that field under a different element
			// than the enum was bound to.
			this.AddFieldIndexEnumForElementName(typeof(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex), "EncouragementProfileForDuesTypeAndKindInGroup1TypedView");
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "Active", typeof(System.Boolean), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.Active, 2, 0, 0);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "EncouragementProfileId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.EncouragementProfileId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "DuesTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.DuesTypeId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "DuesKindId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.DuesKindId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "GroupId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.GroupId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroup1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for ExpensePaymentHistory1TypedView. It records a nullable cost id,
		/// a text pay date, a nullable double amount, several nullable reference ids and a ToCredit
		/// flag.
		/// </summary>
		private void InitExpensePaymentHistory1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(ExpensePaymentHistory1FieldIndex), "ExpensePaymentHistory1TypedView");
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "CostId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.CostId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "PayDate", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.PayDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "Amount", typeof(Nullable<System.Double>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.Amount, 0, 0, 15);
			// PayKind is a string limited to length 50, shorter than the 255 used for ReferenceId
			// and the other free-text strings.
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "PayKind", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.PayKind, 50, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "ReferenceId", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.ReferenceId, 255, 0, 0);
			// Comment is passed a length of 536870911, far above the 255 or 50 given to the other
			// strings, so this field carries a much larger maximum length in the metadata.
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.Comment, 536870911, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "ChequeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.ChequeId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "AccountId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.AccountId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "RecMoneyId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.RecMoneyId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "AccountTransferId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.AccountTransferId, 0, 0, 10);
			// TopId is registered with the same settings as the other reference ids:
			// Nullable<Int32>, length 0, scale 0, precision 10.
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "TopId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.TopId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "ToCredit", typeof(System.Boolean), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.ToCredit, 2, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpensePaymentHistory1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpensePaymentHistory1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for ExpenseTypeDivisionMethod1TypedView. It has no Id field; its
		/// first two entries, CostKindId and GroupId, are the only non-nullable-typed Int32 fields
		/// in the view. Then come fifteen Nullable&lt;Byte&gt; fields, three CalcFor booleans with
		/// matching Int32 percents, one weight and the audit fields.
		/// </summary>
		private void InitExpenseTypeDivisionMethod1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(ExpenseTypeDivisionMethod1FieldIndex), "ExpenseTypeDivisionMethod1TypedView");
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CostKindId", typeof(System.Int32), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CostKindId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "GroupId", typeof(System.Int32), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.GroupId, 0, 0, 10);
			// The fifteen Byte fields are the five stems ByUnitCount, ByMetrazh, ByPerson, ByStage
			// and ByPersonStage, each crossed with ForAllUnit, ForNonemptyUnit and
			// ForSpecifiedUnits (5 × 3 = 15). Each is Nullable<Byte> with precision 3.
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForAllUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForAllUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForAllUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForAllUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonForAllUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonForAllUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByStageForAllUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByStageForAllUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForAllUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForAllUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForNonemptyUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForNonemptyUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForNonemptyUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForNonemptyUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonForNonemptyUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonForNonemptyUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByStageForNonemptyUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByStageForNonemptyUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForNonemptyUnit", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForNonemptyUnit, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByUnitCountForSpecifiedUnits", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByUnitCountForSpecifiedUnits, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByMetrazhForSpecifiedUnits", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByMetrazhForSpecifiedUnits, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonForSpecifiedUnits", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonForSpecifiedUnits, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByStageForSpecifiedUnits", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByStageForSpecifiedUnits, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "ByPersonStageForSpecifiedUnits", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.ByPersonStageForSpecifiedUnits, 0, 0, 3);
			// CalcForEmptyUnit, CalcForNonEmptyUnit and CalcForSomeUnit are booleans. Each has a
			// matching Nullable<Int32> percent field registered right after this group.
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnit", typeof(System.Boolean), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnit, 2, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForNonEmptyUnit", typeof(System.Boolean), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForNonEmptyUnit, 2, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForSomeUnit", typeof(System.Boolean), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForSomeUnit, 2, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnitPercent", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnitPercent, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForNonEmptyUnitPercent", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForNonEmptyUnitPercent, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForSomeUnitPercent", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForSomeUnitPercent, 0, 0, 10);
			// CalcForEmptyUnitWeight is the only weight field in the view; no matching weight is
			// registered for the non-empty or some-unit cases.
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "CalcForEmptyUnitWeight", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.CalcForEmptyUnitWeight, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.UpdatePersonId, 0, 0, 10);
			// DivideSubscriptionSeparately is added after the audit quartet. Its index comes from
			// the enum member, so it need not match its position in this method.
			this.AddElementFieldInfo("ExpenseTypeDivisionMethod1TypedView", "DivideSubscriptionSeparately", typeof(System.Boolean), false, false, true, false,  (int)ExpenseTypeDivisionMethod1FieldIndex.DivideSubscriptionSeparately, 2, 0, 0);
		}
		/// <summary>
		/// Builds the metadata for ExpenseTypeUnit1TypedView, five fields with no audit columns. It
		/// lists the string UnitId_ first and the Int32 Id last.
		/// </summary>
		private void InitExpenseTypeUnit1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(ExpenseTypeUnit1FieldIndex), "ExpenseTypeUnit1TypedView");
			// UnitId_ is a System.String of length 255, while UnitIdnew two calls below is a
			// Nullable<Int32>. The two names are distinct fields with distinct enum indices.
			this.AddElementFieldInfo("ExpenseTypeUnit1TypedView", "UnitId_", typeof(System.String), false, false, true, false,  (int)ExpenseTypeUnit1FieldIndex.UnitId_, 255, 0, 0);
			this.AddElementFieldInfo("ExpenseTypeUnit1TypedView", "CostKindId", typeof(System.Int32), false, false, true, false,  (int)ExpenseTypeUnit1FieldIndex.CostKindId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeUnit1TypedView", "GroupId", typeof(System.Int32), false, false, true, false,  (int)ExpenseTypeUnit1FieldIndex.GroupId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseTypeUnit1TypedView", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseTypeUnit1FieldIndex.UnitIdnew, 0, 0, 10);
			// Id is registered last here, unlike every other view in this file that has an Id. The
			// enum member ExpenseTypeUnit1FieldIndex.Id still fixes its index.
			this.AddElementFieldInfo("ExpenseTypeUnit1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ExpenseTypeUnit1FieldIndex.Id, 0, 0, 10);
		}
		/// <summary>
		/// Builds the metadata for ExpenseUnitPortionBasedOnParameter1TypedView. It holds a
		/// per-unit amount tied to a cost, optional unit, dues and person ids, two small counts and
		/// the audit fields.
		/// </summary>
		private void InitExpenseUnitPortionBasedOnParameter1TypedViewInfos()
		{
			this.AddFieldIndexEnumForElementName(typeof(ExpenseUnitPortionBasedOnParameter1FieldIndex), "ExpenseUnitPortionBasedOnParameter1TypedView");
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.Id, 0, 0, 10);
			// CostId is a plain Int32 here, whereas ExpensePaymentHistory1TypedView and
			// Due1TypedView register CostId as Nullable<Int32>.
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "CostId", typeof(System.Int32), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.CostId, 0, 0, 10);
			// Amount is a plain System.Double with precision 15. This is the only non-nullable
			// Double registered in this file.
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "Amount", typeof(System.Double), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.Amount, 0, 0, 15);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.UnitIdnew, 0, 0, 10);
			// UnitPersonCount is Nullable<Byte> with precision 3, and DaysNumber below is
			// Nullable<Int16> with precision 5. These follow the same type-to-precision pairing
			// used throughout the file.
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "UnitPersonCount", typeof(Nullable<System.Byte>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.UnitPersonCount, 0, 0, 3);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "DaysNumber", typeof(Nullable<System.Int16>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.DaysNumber, 0, 0, 5);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "DuesId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "PersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.PersonId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("ExpenseUnitPortionBasedOnParameter1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)ExpenseUnitPortionBasedOnParameter1FieldIndex.UpdatePersonId, 0, 0, 10);
		}


	}
}
