///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CostPriceRange1Entity</summary>
	public class CostPriceRange1Fields
	{
		/// <summary>Creates a new CostPriceRange1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Field objects are created on demand rather than cached, so repeated reads allocate
			// anew; hold a local variable when building large predicates.
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.Id);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.CostKindId field instance</summary>
		public static EntityField2 CostKindId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.CostKindId);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.RangeFrom field instance</summary>
		public static EntityField2 RangeFrom
		{
			// RangeFrom and RangeTo are exposed as independent fields; no ordering between them is
			// enforced at this level, so range queries must compare both explicitly.
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.RangeFrom);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.RangeTo field instance</summary>
		public static EntityField2 RangeTo
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.RangeTo);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.Amount);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.SubtractionItem field instance</summary>
		public static EntityField2 SubtractionItem
		{
			// SubtractionItem is returned like any other column, with no interpretation of its
			// value added here.
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.SubtractionItem);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new CostPriceRange1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostPriceRange1FieldIndex.UpdatePersonId);}
		}
	}
}
