/*
 * Registers the column metadata for a set of LLBLGen Pro entities with the FieldInfoProviderBase
 * base class. These entities cover contract types, costs and their kinds, types and price ranges,
 * credit locks, discounts, dues and their kinds and types, penalty status rows, encouragement
 * profiles, and the link of a profile to a dues type and kind within a group. Each Init method
 * first binds a field-index enum to an element name and then adds one field info per column. The
 * element name string is the key that ties the enum to its fields, so every call inside one method
 * must repeat the identical literal. The methods keep no state of their own; everything they
 * register is collected by the base class.
 */
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
	{
		#region InitClass methods

		/// <summary>
		/// Describes ContractTypeEntity. After the .NET type, AddElementFieldInfo takes its
		/// arguments in this order: isPrimaryKey, isForeignKey, isReadOnly, isNullable, the field
		/// index, max length, scale and precision. Every method below follows the same layout. The
		/// fields appear in alphabetical order, but each one's position is taken from the enum cast
		/// and not from the order of the lines, so reordering the lines does not renumber anything.
		/// </summary>
		private void InitContractTypeEntityInfos()
		{
			// Binds ContractTypeFieldIndex to the element name before any field is added. If this
			// literal differs from the one used in the lines below, the fields would be filed
			// under a different element than the enum.
			base.AddFieldIndexEnumForElementName(typeof(ContractTypeFieldIndex), "ContractTypeEntity");
			// Nullable Int32 reference with precision 10, which is the digit count of
			// Int32.MaxValue (2147483647). Every nullable Int32 id column in this class uses the
			// same 0, 0, 10 length, scale and precision triple.
			base.AddElementFieldInfo("ContractTypeEntity", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)ContractTypeFieldIndex.CostKindId, 0, 0, 10);
			// Boolean with isNullable false, so the column always holds a value. The max length of
			// 2 is passed as it stands, with scale and precision 0. Every Boolean column
			// registered in this class uses the same 2, 0, 0 triple.
			base.AddElementFieldInfo("ContractTypeEntity", "HaveReminder", typeof(System.Boolean), false, false, false, false,  (int)ContractTypeFieldIndex.HaveReminder, 2, 0, 0);
			// Primary key flagged read-only and not nullable (true, false, true, false), so
			// callers cannot assign it through the entity. Every entity here except CostType and
			// DuesType registers its Id this way.
			base.AddElementFieldInfo("ContractTypeEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)ContractTypeFieldIndex.Id, 0, 0, 10);
			// Dates are registered as strings of at most 10 characters rather than DateTime. No
			// date conversion happens at this layer, and any comparison or sort on these columns
			// is textual.
			base.AddElementFieldInfo("ContractTypeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)ContractTypeFieldIndex.InsertDate, 10, 0, 0);
			// The InsertPersonId and UpdatePersonId audit columns are nullable Int32 in every
			// entity that has them. A row can therefore be stored without an author.
			base.AddElementFieldInfo("ContractTypeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)ContractTypeFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("ContractTypeEntity", "Mandatory", typeof(System.Boolean), false, false, false, false,  (int)ContractTypeFieldIndex.Mandatory, 2, 0, 0);
			// Title is a nullable string capped at 255 characters, the same cap used for most
			// free-text columns in this class.
			base.AddElementFieldInfo("ContractTypeEntity", "Title", typeof(System.String), false, false, false, true,  (int)ContractTypeFieldIndex.Title, 255, 0, 0);
			// UpdateDate mirrors InsertDate: a nullable 10-character string with no conversion.
			base.AddElementFieldInfo("ContractTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)ContractTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("ContractTypeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)ContractTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes CostEntity, the widest cost record in this class, covering amounts, dates,
		/// division and payment flags, and several optional references. Its field list has to stay
		/// in step with CostFieldIndex, because each field's index comes from that enum.
		/// </summary>
		private void InitCostEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(CostFieldIndex), "CostEntity");
			// The trailing underscore in AccountId_ is part of both the field name and the enum
			// member. Both spellings must stay identical, or the cast and the name would refer to
			// different things.
			base.AddElementFieldInfo("CostEntity", "AccountId_", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.AccountId_, 0, 0, 10);
			// Double values are registered with precision 15, the number of significant decimal
			// digits a double holds. Scale is 0, so no fixed decimal places are declared at this
			// level.
			base.AddElementFieldInfo("CostEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("CostEntity", "Branch", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.Branch, 255, 0, 0);
			// Comment has a far larger max length than the 255 used for Title-style columns, so it
			// is treated as long text. DivisionDescription uses the same limit.
			base.AddElementFieldInfo("CostEntity", "Comment", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.Comment, 536870911, 0, 0);
			base.AddElementFieldInfo("CostEntity", "ConsumptionAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostFieldIndex.ConsumptionAmount, 0, 0, 15);
			base.AddElementFieldInfo("CostEntity", "ContractId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.ContractId, 0, 0, 10);
			base.AddElementFieldInfo("CostEntity", "Contractor", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.Contractor, 0, 0, 10);
			// CostDate, like the StartDate, FinishDate, DivisionDate and PaidDate columns of this
			// entity, is a nullable 10-character string. Nothing here checks that StartDate
			// precedes FinishDate.
			base.AddElementFieldInfo("CostEntity", "CostDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.CostDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.CostKindId, 0, 0, 10);
			// Divided and DividedBySystem are two separate non-nullable Booleans. No rule here
			// links them; for example, both may be true or both false.
			base.AddElementFieldInfo("CostEntity", "Divided", typeof(System.Boolean), false, false, false, false,  (int)CostFieldIndex.Divided, 2, 0, 0);
			base.AddElementFieldInfo("CostEntity", "DividedBySystem", typeof(System.Boolean), false, false, false, false,  (int)CostFieldIndex.DividedBySystem, 2, 0, 0);
			base.AddElementFieldInfo("CostEntity", "DivisionDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.DivisionDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "DivisionDescription", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.DivisionDescription, 536870911, 0, 0);
			base.AddElementFieldInfo("CostEntity", "FinishDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.FinishDate, 10, 0, 0);
			// Unlike the other id columns of CostEntity, GroupId is a plain Int32 with isNullable
			// false. Every cost row must therefore carry a group value.
			base.AddElementFieldInfo("CostEntity", "GroupId", typeof(System.Int32), false, false, false, false,  (int)CostFieldIndex.GroupId, 0, 0, 10);
			// GroupUsage is a nullable string capped at 20 characters, shorter than the other text
			// columns of this entity.
			base.AddElementFieldInfo("CostEntity", "GroupUsage", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.GroupUsage, 20, 0, 0);
			// The primary key follows the read-only identity-style pattern described above.
			base.AddElementFieldInfo("CostEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CostFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.InsertPersonId, 0, 0, 10);
			// MoneyT is another nullable double alongside Amount, ConsumptionAmount and
			// Subscription. Nothing in this metadata relates these values to each other.
			base.AddElementFieldInfo("CostEntity", "MoneyT", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostFieldIndex.MoneyT, 0, 0, 15);
			// Paid is non-nullable while PaidDate is nullable. No constraint here requires a date
			// when Paid is true.
			base.AddElementFieldInfo("CostEntity", "Paid", typeof(System.Boolean), false, false, false, false,  (int)CostFieldIndex.Paid, 2, 0, 0);
			base.AddElementFieldInfo("CostEntity", "PaidDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.PaidDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "ProjectId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.ProjectId, 0, 0, 10);
			base.AddElementFieldInfo("CostEntity", "StartDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.StartDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "Subscription", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostFieldIndex.Subscription, 0, 0, 15);
			base.AddElementFieldInfo("CostEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CostFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes CostKindEntity: a titled kind with an optional cost type and contractor
		/// reference. It also holds Group and TopGroup text columns and an IsSystematic flag.
		/// </summary>
		private void InitCostKindEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(CostKindFieldIndex), "CostKindEntity");
			// ContractorId and CostTypeId are registered with isForeignKey false, like every id
			// column in this class. They are therefore described only as nullable Int32 columns.
			base.AddElementFieldInfo("CostKindEntity", "ContractorId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostKindFieldIndex.ContractorId, 0, 0, 10);
			base.AddElementFieldInfo("CostKindEntity", "CostTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostKindFieldIndex.CostTypeId, 0, 0, 10);
			// Group and TopGroup are free text of up to 255 characters each. Any grouping they
			// express is by string value, not by key.
			base.AddElementFieldInfo("CostKindEntity", "Group", typeof(System.String), false, false, false, true,  (int)CostKindFieldIndex.Group, 255, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CostKindFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostKindEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CostKindFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostKindFieldIndex.InsertPersonId, 0, 0, 10);
			// IsSystematic is a non-nullable Boolean. The same column name appears on
			// DiscountEntity, DueEntity and DuesKindEntity with the same metadata.
			base.AddElementFieldInfo("CostKindEntity", "IsSystematic", typeof(System.Boolean), false, false, false, false,  (int)CostKindFieldIndex.IsSystematic, 2, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "Title", typeof(System.String), false, false, false, true,  (int)CostKindFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "TopGroup", typeof(System.String), false, false, false, true,  (int)CostKindFieldIndex.TopGroup, 255, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CostKindFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostKindEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostKindFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes CostPriceRangeEntity: a numeric band, RangeFrom to RangeTo, tied to an
		/// optional cost kind and carrying an Amount and a SubtractionItem value.
		/// </summary>
		private void InitCostPriceRangeEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(CostPriceRangeFieldIndex), "CostPriceRangeEntity");
			// Amount uses the double layout with precision 15 and nullable.
			base.AddElementFieldInfo("CostPriceRangeEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostPriceRangeFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRangeEntity", "CostKindId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostPriceRangeFieldIndex.CostKindId, 0, 0, 10);
			base.AddElementFieldInfo("CostPriceRangeEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CostPriceRangeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostPriceRangeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CostPriceRangeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostPriceRangeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostPriceRangeFieldIndex.InsertPersonId, 0, 0, 10);
			// RangeFrom and RangeTo are both nullable doubles. The metadata does not enforce
			// RangeFrom <= RangeTo or a non-empty band, so a range such as 100 to 50 registers
			// without error.
			base.AddElementFieldInfo("CostPriceRangeEntity", "RangeFrom", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostPriceRangeFieldIndex.RangeFrom, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRangeEntity", "RangeTo", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostPriceRangeFieldIndex.RangeTo, 0, 0, 15);
			// SubtractionItem is a nullable double like the range bounds. Nothing here limits its
			// sign or size.
			base.AddElementFieldInfo("CostPriceRangeEntity", "SubtractionItem", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CostPriceRangeFieldIndex.SubtractionItem, 0, 0, 15);
			base.AddElementFieldInfo("CostPriceRangeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CostPriceRangeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostPriceRangeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostPriceRangeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes CostTypeEntity, which has only an Id, a Title and the four audit columns.
		/// </summary>
		private void InitCostTypeEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(CostTypeFieldIndex), "CostTypeEntity");
			// This Id is a primary key with isReadOnly false, unlike the identity-style keys
			// elsewhere. The caller must assign it on insert, and nothing in this metadata
			// generates it.
			base.AddElementFieldInfo("CostTypeEntity", "Id", typeof(System.Int32), true, false, false, false,  (int)CostTypeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CostTypeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CostTypeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CostTypeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostTypeFieldIndex.InsertPersonId, 0, 0, 10);
			// Title is capped at 255 characters and is nullable, so a cost type can exist without
			// a title.
			base.AddElementFieldInfo("CostTypeEntity", "Title", typeof(System.String), false, false, false, true,  (int)CostTypeFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("CostTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CostTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CostTypeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CostTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes CreditLockEntity: a lock with an amount, type, lock and unlock dates and an
		/// unlock reason. It can reference a person, a person unit, a group and two differently
		/// typed unit columns.
		/// </summary>
		private void InitCreditLockEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(CreditLockFieldIndex), "CreditLockEntity");
			// The lock amount is a nullable double with precision 15.
			base.AddElementFieldInfo("CreditLockEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)CreditLockFieldIndex.Amount, 0, 0, 15);
			// GroupId_ keeps its trailing underscore in both the name and the enum member.
			base.AddElementFieldInfo("CreditLockEntity", "GroupId_", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.GroupId_, 0, 0, 10);
			base.AddElementFieldInfo("CreditLockEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)CreditLockFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("CreditLockEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLockEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("CreditLockEntity", "LockDate", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.LockDate, 10, 0, 0);
			// LockType is a nullable Byte with precision 3, the digit count of Byte.MaxValue
			// (255). This is the only Byte column in this class.
			base.AddElementFieldInfo("CreditLockEntity", "LockType", typeof(System.Nullable<System.Byte>), false, false, false, true,  (int)CreditLockFieldIndex.LockType, 0, 0, 3);
			base.AddElementFieldInfo("CreditLockEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("CreditLockEntity", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.PersonUnitId, 0, 0, 10);
			// UnitId_ is a string of up to 30 characters, while UnitIdnew on the next line is a
			// nullable Int32. Both columns exist side by side with different types, and neither is
			// required.
			base.AddElementFieldInfo("CreditLockEntity", "UnitId_", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.UnitId_, 30, 0, 0);
			base.AddElementFieldInfo("CreditLockEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.UnitIdnew, 0, 0, 10);
			// UnlockDate is nullable, so a row with no UnlockDate is valid. Nothing here requires
			// UnlockReason to be filled when a date is set.
			base.AddElementFieldInfo("CreditLockEntity", "UnlockDate", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.UnlockDate, 10, 0, 0);
			// UnlockReason is capped at 255 characters.
			base.AddElementFieldInfo("CreditLockEntity", "UnlockReason", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.UnlockReason, 255, 0, 0);
			base.AddElementFieldInfo("CreditLockEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)CreditLockFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("CreditLockEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)CreditLockFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes DiscountEntity: an amount attached to an optional dues row, with a comment and
		/// Canceled and IsSystematic flags.
		/// </summary>
		private void InitDiscountEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(DiscountFieldIndex), "DiscountEntity");
			// The discount amount is a nullable double. The metadata places no rule on its sign or
			// size.
			base.AddElementFieldInfo("DiscountEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)DiscountFieldIndex.Amount, 0, 0, 15);
			// Canceled is a non-nullable Boolean. A discount row is therefore always explicitly
			// canceled or not.
			base.AddElementFieldInfo("DiscountEntity", "Canceled", typeof(System.Boolean), false, false, false, false,  (int)DiscountFieldIndex.Canceled, 2, 0, 0);
			base.AddElementFieldInfo("DiscountEntity", "Comment", typeof(System.String), false, false, false, true,  (int)DiscountFieldIndex.Comment, 255, 0, 0);
			// DuesId is nullable, so a discount can be stored without pointing at any dues row.
			base.AddElementFieldInfo("DiscountEntity", "DuesId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DiscountFieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("DiscountEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)DiscountFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("DiscountEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)DiscountFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("DiscountEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DiscountFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("DiscountEntity", "IsSystematic", typeof(System.Boolean), false, false, false, false,  (int)DiscountFieldIndex.IsSystematic, 2, 0, 0);
			base.AddElementFieldInfo("DiscountEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)DiscountFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("DiscountEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DiscountFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes DueEntity, which has the most columns in this class after
		/// EncouragementProfileEntity. It holds the charged and paid amounts, due, paid and
		/// deadline dates, person and unit references, and the Paid, NoPenalty, Shared and
		/// IsSystematic flags.
		/// </summary>
		private void InitDueEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(DueFieldIndex), "DueEntity");
			base.AddElementFieldInfo("DueEntity", "AdditionalTitle", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.AdditionalTitle, 255, 0, 0);
			// Amount and PaidAmount are independent nullable doubles. Nothing here ties PaidAmount
			// to Amount or to the Paid flag.
			base.AddElementFieldInfo("DueEntity", "Amount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)DueFieldIndex.Amount, 0, 0, 15);
			base.AddElementFieldInfo("DueEntity", "Comments", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.Comments, 255, 0, 0);
			// CostId and DuesKindId are nullable, so a due can exist without a source cost or a
			// kind.
			base.AddElementFieldInfo("DueEntity", "CostId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.CostId, 0, 0, 10);
			// DuesDate, PaidDate and PaymentDeadline are all nullable 10-character strings. Any
			// ordering between them is not expressed in this metadata.
			base.AddElementFieldInfo("DueEntity", "DuesDate", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.DuesDate, 10, 0, 0);
			base.AddElementFieldInfo("DueEntity", "DuesKindId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.DuesKindId, 0, 0, 10);
			// GroupId is nullable here, unlike the required GroupId on CostEntity.
			base.AddElementFieldInfo("DueEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.GroupId, 0, 0, 10);
			base.AddElementFieldInfo("DueEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)DueFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("DueEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("DueEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("DueEntity", "IsSystematic", typeof(System.Boolean), false, false, false, false,  (int)DueFieldIndex.IsSystematic, 2, 0, 0);
			// NoPenalty and Paid are non-nullable Booleans, so every due states both explicitly.
			base.AddElementFieldInfo("DueEntity", "NoPenalty", typeof(System.Boolean), false, false, false, false,  (int)DueFieldIndex.NoPenalty, 2, 0, 0);
			base.AddElementFieldInfo("DueEntity", "Paid", typeof(System.Boolean), false, false, false, false,  (int)DueFieldIndex.Paid, 2, 0, 0);
			base.AddElementFieldInfo("DueEntity", "PaidAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)DueFieldIndex.PaidAmount, 0, 0, 15);
			base.AddElementFieldInfo("DueEntity", "PaidDate", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.PaidDate, 10, 0, 0);
			base.AddElementFieldInfo("DueEntity", "PaymentDeadline", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.PaymentDeadline, 10, 0, 0);
			// PersonId and PersonUnitId are separate nullable references. Either one, both or
			// neither may be set.
			base.AddElementFieldInfo("DueEntity", "PersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.PersonId, 0, 0, 10);
			base.AddElementFieldInfo("DueEntity", "PersonUnitId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.PersonUnitId, 0, 0, 10);
			// Shared is another non-nullable Boolean flag.
			base.AddElementFieldInfo("DueEntity", "Shared", typeof(System.Boolean), false, false, false, false,  (int)DueFieldIndex.Shared, 2, 0, 0);
			// Unlike CreditLockEntity, DueEntity has only the integer UnitIdnew column and no
			// string UnitId_.
			base.AddElementFieldInfo("DueEntity", "UnitIdnew", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.UnitIdnew, 0, 0, 10);
			base.AddElementFieldInfo("DueEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)DueFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("DueEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DueFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes DuesKindEntity. Its layout matches CostKindEntity, with DuesTypeId in place of
		/// CostTypeId and a HavePenalty flag in place of ContractorId.
		/// </summary>
		private void InitDuesKindEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(DuesKindFieldIndex), "DuesKindEntity");
			// DuesTypeId is a nullable Int32. Its counterpart DuesTypeEntity below takes a
			// caller-assigned Id.
			base.AddElementFieldInfo("DuesKindEntity", "DuesTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesKindFieldIndex.DuesTypeId, 0, 0, 10);
			base.AddElementFieldInfo("DuesKindEntity", "Group", typeof(System.String), false, false, false, true,  (int)DuesKindFieldIndex.Group, 255, 0, 0);
			// HavePenalty is a non-nullable Boolean, so every kind states explicitly whether it
			// has a penalty.
			base.AddElementFieldInfo("DuesKindEntity", "HavePenalty", typeof(System.Boolean), false, false, false, false,  (int)DuesKindFieldIndex.HavePenalty, 2, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)DuesKindFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("DuesKindEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)DuesKindFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesKindFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("DuesKindEntity", "IsSystematic", typeof(System.Boolean), false, false, false, false,  (int)DuesKindFieldIndex.IsSystematic, 2, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "Title", typeof(System.String), false, false, false, true,  (int)DuesKindFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "TopGroup", typeof(System.String), false, false, false, true,  (int)DuesKindFieldIndex.TopGroup, 255, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)DuesKindFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("DuesKindEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesKindFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes DuesPenaltyProfileStatuEntity, whose name is used as it stands. It holds a
		/// dues row, a penalty profile, an occurrence count and the last penalty date. It is the
		/// only entity in this class without InsertDate, InsertPersonId, UpdateDate and
		/// UpdatePersonId audit columns.
		/// </summary>
		private void InitDuesPenaltyProfileStatuEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(DuesPenaltyProfileStatuFieldIndex), "DuesPenaltyProfileStatuEntity");
			base.AddElementFieldInfo("DuesPenaltyProfileStatuEntity", "DuesId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesPenaltyProfileStatuFieldIndex.DuesId, 0, 0, 10);
			base.AddElementFieldInfo("DuesPenaltyProfileStatuEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)DuesPenaltyProfileStatuFieldIndex.Id, 0, 0, 10);
			// LastPenaltyDate is a nullable 10-character string, like the other dates in this
			// class.
			base.AddElementFieldInfo("DuesPenaltyProfileStatuEntity", "LastPenaltyDate", typeof(System.String), false, false, false, true,  (int)DuesPenaltyProfileStatuFieldIndex.LastPenaltyDate, 10, 0, 0);
			// NumberOfOccurrence is a nullable Int32, so a status row may have no count yet. The
			// metadata does not forbid negative values.
			base.AddElementFieldInfo("DuesPenaltyProfileStatuEntity", "NumberOfOccurrence", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesPenaltyProfileStatuFieldIndex.NumberOfOccurrence, 0, 0, 10);
			// PenaltyProfileId, like DuesId above it, is an optional Int32 reference.
			base.AddElementFieldInfo("DuesPenaltyProfileStatuEntity", "PenaltyProfileId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesPenaltyProfileStatuFieldIndex.PenaltyProfileId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes DuesTypeEntity, which has the same shape as CostTypeEntity.
		/// </summary>
		private void InitDuesTypeEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(DuesTypeFieldIndex), "DuesTypeEntity");
			// As with CostTypeEntity, the primary key is not read-only, so the caller must supply
			// the Id value when inserting.
			base.AddElementFieldInfo("DuesTypeEntity", "Id", typeof(System.Int32), true, false, false, false,  (int)DuesTypeFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("DuesTypeEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)DuesTypeFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("DuesTypeEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesTypeFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("DuesTypeEntity", "Title", typeof(System.String), false, false, false, true,  (int)DuesTypeFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("DuesTypeEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)DuesTypeFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("DuesTypeEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)DuesTypeFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes EncouragementProfileEntity. Most options come as a non-nullable Boolean
		/// switch, such as EnoughCreditOn or GoodDeallerAmountOn, paired with a nullable value
		/// column. A switch and its value are separate fields, and nothing in this metadata
		/// requires the value to be set when the switch is true.
		/// </summary>
		private void InitEncouragementProfileEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(EncouragementProfileFieldIndex), "EncouragementProfileEntity");
			base.AddElementFieldInfo("EncouragementProfileEntity", "Description", typeof(System.String), false, false, false, true,  (int)EncouragementProfileFieldIndex.Description, 255, 0, 0);
			// EnoughCreditAmount and EnoughCreditPercent each have their own switch, and
			// EnoughCreditOn sits above them.
			base.AddElementFieldInfo("EncouragementProfileEntity", "EnoughCreditAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.EnoughCreditAmount, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "EnoughCreditAmountOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.EnoughCreditAmountOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "EnoughCreditOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.EnoughCreditOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "EnoughCreditPercent", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.EnoughCreditPercent, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "EnoughCreditPercentOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.EnoughCreditPercentOn, 2, 0, 0);
			// GoodDealler is the option's top-level switch, spelled as it stands. Its amount and
			// percent values each have their own On switch.
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDealler", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.GoodDealler, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.GoodDeallerAmount, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerAmountOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.GoodDeallerAmountOn, 2, 0, 0);
			// GoodDeallerMonths is a nullable Int16 with precision 5, the digit count of
			// Int16.MaxValue (32767). GoodDeallerToDay and PaidToDateDay use the same layout.
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerMonths", typeof(System.Nullable<System.Int16>), false, false, false, true,  (int)EncouragementProfileFieldIndex.GoodDeallerMonths, 0, 0, 5);
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerPercent", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.GoodDeallerPercent, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerPercentOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.GoodDeallerPercentOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "GoodDeallerToDay", typeof(System.Nullable<System.Int16>), false, false, false, true,  (int)EncouragementProfileFieldIndex.GoodDeallerToDay, 0, 0, 5);
			// The profile's Id is an identity-style primary key.
			base.AddElementFieldInfo("EncouragementProfileEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)EncouragementProfileFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)EncouragementProfileFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileFieldIndex.InsertPersonId, 0, 0, 10);
			// MaxAmount and MaxPercent follow the same pattern, with an On flag for each.
			base.AddElementFieldInfo("EncouragementProfileEntity", "MaxAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.MaxAmount, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "MaxAmountOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.MaxAmountOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "MaxPercent", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.MaxPercent, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "MaxPercentOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.MaxPercentOn, 2, 0, 0);
			// OnlyForWithoutDebtPerson is a standalone non-nullable Boolean with no paired value
			// column.
			base.AddElementFieldInfo("EncouragementProfileEntity", "OnlyForWithoutDebtPerson", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.OnlyForWithoutDebtPerson, 2, 0, 0);
			// PaidOnline follows the pattern of a top-level switch plus an amount and a percent,
			// each with its own On flag.
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidOnline", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidOnline, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidOnlineAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.PaidOnlineAmount, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidOnlineAmountOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidOnlineAmountOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidOnlinePercent", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.PaidOnlinePercent, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidOnlinePercentOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidOnlinePercentOn, 2, 0, 0);
			// PaidToDate follows the same pattern and adds PaidToDateDay, a nullable Int16.
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDate", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidToDate, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDateAmount", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.PaidToDateAmount, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDateAmountOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidToDateAmountOn, 2, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDateDay", typeof(System.Nullable<System.Int16>), false, false, false, true,  (int)EncouragementProfileFieldIndex.PaidToDateDay, 0, 0, 5);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDatePercent", typeof(System.Nullable<System.Double>), false, false, false, true,  (int)EncouragementProfileFieldIndex.PaidToDatePercent, 0, 0, 15);
			base.AddElementFieldInfo("EncouragementProfileEntity", "PaidToDatePercentOn", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileFieldIndex.PaidToDatePercentOn, 2, 0, 0);
			// Title is capped at 255 characters, while Description above is also limited to 255.
			base.AddElementFieldInfo("EncouragementProfileEntity", "Title", typeof(System.String), false, false, false, true,  (int)EncouragementProfileFieldIndex.Title, 255, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)EncouragementProfileFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileFieldIndex.UpdatePersonId, 0, 0, 10);
		}
		
		/// <summary>
		/// Describes the entity that links an encouragement profile to a dues type, a dues kind and
		/// a group, with an Active flag.
		/// </summary>
		private void InitEncouragementProfileForDuesTypeAndKindInGroupEntityInfos()
		{
			base.AddFieldIndexEnumForElementName(typeof(EncouragementProfileForDuesTypeAndKindInGroupFieldIndex), "EncouragementProfileForDuesTypeAndKindInGroupEntity");
			// Active is a non-nullable Boolean, so every link row is explicitly active or
			// inactive.
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "Active", typeof(System.Boolean), false, false, false, false,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.Active, 2, 0, 0);
			// DuesKindId, DuesTypeId, EncouragementProfileId and GroupId are all nullable. A link
			// row may therefore leave any of them unset, and the metadata does not require at
			// least one to be filled.
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "DuesKindId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.DuesKindId, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "DuesTypeId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.DuesTypeId, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "EncouragementProfileId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.EncouragementProfileId, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "GroupId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.GroupId, 0, 0, 10);
			// The link's own Id is an identity-style primary key, independent of the four
			// reference columns. The same combination of references could therefore appear in more
			// than one row.
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "Id", typeof(System.Int32), true, false, true, false,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.Id, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "InsertDate", typeof(System.String), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.InsertDate, 10, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "InsertPersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.InsertPersonId, 0, 0, 10);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "UpdateDate", typeof(System.String), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.UpdateDate, 10, 0, 0);
			base.AddElementFieldInfo("EncouragementProfileForDuesTypeAndKindInGroupEntity", "UpdatePersonId", typeof(System.Nullable<System.Int32>), false, false, false, true,  (int)EncouragementProfileForDuesTypeAndKindInGroupFieldIndex.UpdatePersonId, 0, 0, 10);
		}

		#endregion
	}
}
