/*
 * Registers column metadata for five typed views with the ORM's field info provider, so each view
 * column can be matched to a .NET type and a position in the fetched row. Each private Init method
 * first ties the view's field-index enum to the view's name, then adds one field info per column,
 * using the enum member, cast to int, as that column's index. The methods share no state except
 * the provider itself, which collects the registrations. Within a method, the same element name
 * string must appear in every call, because it is the key under which the enum and the fields are
 * stored.
 */
using System;
using Zenrerix.DALAccess;

using SD.LLBLGen.Pro.ORMSupportClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Singleton implementation of the FieldInfoProviderCore class. This class implements the singleton design pattern, used to acquire a singleton object of this class, which provides info about the physical fields of the entities/views/elements used in the generated code.</summary>
	internal partial class FieldInfoProviderCore : FieldInfoProviderBase
		{
		/// <summary>Will add all FieldInfoObjects for the UnitAssetChargeDetail1TypedView view to the field info object passed in.</summary>
		private void InitUnitAssetChargeDetail1TypedViewInfos()
		{
			// Pairs the index enum with this view's name so fields can be resolved by index under
			// that name; a misspelt name on any later line would file that column under a separate
			// element.
			this.AddFieldIndexEnumForElementName(typeof(UnitAssetChargeDetail1FieldIndex), "UnitAssetChargeDetail1TypedView");

			// Arguments after the type follow the library's order: primary key, foreign key,
			// read-only, nullable, then field index, max length, scale and precision. Id is an
			// Int32 with precision 10, the digit count of its largest value 2147483647, and max
			// length 0 because it is numeric.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "UnitAssetTypeId", typeof(System.Int32), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.UnitAssetTypeId, 0, 0, 10);
			// A Double column gets precision 15, the number of significant decimal digits a double
			// reliably holds; string columns instead carry their size in the max length slot.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "UnitAmount", typeof(System.Double), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.UnitAmount, 0, 0, 15);
			// The nullable .NET type lets the typed view hold a database NULL for Count, where
			// UnitAmount above has the non-nullable Double.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "Count", typeof(Nullable<System.Double>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.Count, 0, 0, 15);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "TotalAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.TotalAmount, 0, 0, 15);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "UnitIdnew", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.UnitIdnew, 0, 0, 10);
			// Int16 gets precision 5, matching the five digits of its largest value 32767.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "DaysNumber", typeof(Nullable<System.Int16>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.DaysNumber, 0, 0, 5);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "DuesId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.DuesId, 0, 0, 10);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "PersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.PersonId, 0, 0, 10);
			// Dates in this view are stored as strings rather than DateTime; ChargeDate allows 7
			// characters, while InsertDate and UpdateDate below allow 10, so callers must parse
			// them before doing any date arithmetic.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "ChargeDate", typeof(System.String), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.ChargeDate, 7, 0, 0);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.InsertDate, 10, 0, 0);
			// The four Insert/Update columns repeat with the same types and sizes in every view of
			// this file, so a change to one view's audit columns is likely needed in the others
			// too.
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("UnitAssetChargeDetail1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetChargeDetail1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Will add all FieldInfoObjects for the UnitAssetType1TypedView view to the field info object passed in.</summary>
		private void InitUnitAssetType1TypedViewInfos()
		{
			// Same pattern for the second view: the enum registration comes first, then one field
			// info per column, in enum order.
			this.AddFieldIndexEnumForElementName(typeof(UnitAssetType1FieldIndex), "UnitAssetType1TypedView");

			this.AddElementFieldInfo("UnitAssetType1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)UnitAssetType1FieldIndex.Id, 0, 0, 10);
			// Name, Comment and Unit are each text of up to 255 characters, with scale and
			// precision left at zero.
			this.AddElementFieldInfo("UnitAssetType1TypedView", "Name", typeof(System.String), false, false, true, false,  (int)UnitAssetType1FieldIndex.Name, 255, 0, 0);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "Comment", typeof(System.String), false, false, true, false,  (int)UnitAssetType1FieldIndex.Comment, 255, 0, 0);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "Unit", typeof(System.String), false, false, true, false,  (int)UnitAssetType1FieldIndex.Unit, 255, 0, 0);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)UnitAssetType1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetType1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)UnitAssetType1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("UnitAssetType1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)UnitAssetType1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Will add all FieldInfoObjects for the VirtualAccount1TypedView view to the field info object passed in.</summary>
		private void InitVirtualAccount1TypedViewInfos()
		{
			// Third view; its field indexes come from VirtualAccount1FieldIndex, so every cast
			// below must use that enum and not another view's.
			this.AddFieldIndexEnumForElementName(typeof(VirtualAccount1FieldIndex), "VirtualAccount1TypedView");

			this.AddElementFieldInfo("VirtualAccount1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)VirtualAccount1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "Title", typeof(System.String), false, false, true, false,  (int)VirtualAccount1FieldIndex.Title, 255, 0, 0);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "Description", typeof(System.String), false, false, true, false,  (int)VirtualAccount1FieldIndex.Description, 255, 0, 0);
			// Active is a non-nullable Boolean with 2 in the max length slot and zero scale and
			// precision, so a database NULL cannot be held in it.
			this.AddElementFieldInfo("VirtualAccount1TypedView", "Active", typeof(System.Boolean), false, false, true, false,  (int)VirtualAccount1FieldIndex.Active, 2, 0, 0);
			// InitialAmount is a nullable Double, so an account row may have no starting value;
			// treating a missing value as zero is up to the reader of the view.
			this.AddElementFieldInfo("VirtualAccount1TypedView", "InitialAmount", typeof(Nullable<System.Double>), false, false, true, false,  (int)VirtualAccount1FieldIndex.InitialAmount, 0, 0, 15);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)VirtualAccount1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccount1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)VirtualAccount1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("VirtualAccount1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccount1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Will add all FieldInfoObjects for the VirtualAccountForCostTypeAndKind1TypedView view to the field info object passed in.</summary>
		private void InitVirtualAccountForCostTypeAndKind1TypedViewInfos()
		{
			// Fourth view, which links a virtual account to a cost type and a cost kind.
			this.AddFieldIndexEnumForElementName(typeof(VirtualAccountForCostTypeAndKind1FieldIndex), "VirtualAccountForCostTypeAndKind1TypedView");

			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "Active", typeof(System.Boolean), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.Active, 2, 0, 0);
			// VirtualAccountId, CostTypeId and CostKindId are nullable Int32 references, so any
			// one of the three links may be absent in a row.
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "VirtualAccountId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.VirtualAccountId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "CostTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.CostTypeId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "CostKindId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.CostKindId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.UpdateDate, 10, 0, 0);
			this.AddElementFieldInfo("VirtualAccountForCostTypeAndKind1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForCostTypeAndKind1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		/// <summary>Will add all FieldInfoObjects for the VirtualAccountForDuesTypeAndKind1TypedView view to the field info object passed in.</summary>
		private void InitVirtualAccountForDuesTypeAndKind1TypedViewInfos()
		{
			// Dues counterpart of the previous view: the same column layout, with DuesTypeId and
			// DuesKindId in place of the cost columns.
			this.AddFieldIndexEnumForElementName(typeof(VirtualAccountForDuesTypeAndKind1FieldIndex), "VirtualAccountForDuesTypeAndKind1TypedView");

			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "Id", typeof(System.Int32), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.Id, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "Active", typeof(System.Boolean), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.Active, 2, 0, 0);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "VirtualAccountId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.VirtualAccountId, 0, 0, 10);
			// Like the cost view, the type and kind references are nullable Int32 with precision
			// 10, so a row can name a type without a kind.
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "DuesTypeId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.DuesTypeId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "DuesKindId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.DuesKindId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "InsertDate", typeof(System.String), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.InsertDate, 10, 0, 0);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "InsertPersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.InsertPersonId, 0, 0, 10);
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "UpdateDate", typeof(System.String), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.UpdateDate, 10, 0, 0);
			// Last registration of this method; each view here ends with UpdatePersonId, whose
			// index is the highest of its enum as listed.
			this.AddElementFieldInfo("VirtualAccountForDuesTypeAndKind1TypedView", "UpdatePersonId", typeof(Nullable<System.Int32>), false, false, true, false,  (int)VirtualAccountForDuesTypeAndKind1FieldIndex.UpdatePersonId, 0, 0, 10);
		}
		}
	}
