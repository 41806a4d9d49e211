///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Discount1Entity</summary>
	public class Discount1Fields
	{
		/// <summary>Creates a new Discount1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// New field instance per access; the cast assumes the factory returns the adapter
			// field type for Discount1 indexes.
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.Id);}
		}
		/// <summary>Creates a new Discount1Entity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.Amount);}
		}
		/// <summary>Creates a new Discount1Entity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.Comment);}
		}
		/// <summary>Creates a new Discount1Entity.Canceled field instance</summary>
		public static EntityField2 Canceled
		{
			// Canceled and IsSystematic are plain columns, so queries that should skip canceled or
			// system-created discounts must add those filters themselves.
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.Canceled);}
		}
		/// <summary>Creates a new Discount1Entity.IsSystematic field instance</summary>
		public static EntityField2 IsSystematic
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.IsSystematic);}
		}
		/// <summary>Creates a new Discount1Entity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			// DuesId lets discount queries filter by the dues record they apply to.
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.DuesId);}
		}
		/// <summary>Creates a new Discount1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new Discount1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new Discount1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new Discount1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Discount1FieldIndex.UpdatePersonId);}
		}
	}
}
