///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CostType1Entity</summary>
	public class CostType1Fields
	{
		/// <summary>Creates a new CostType1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// This entity exposes only an identifier, a title and the shared audit columns.
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.Id);}
		}
		/// <summary>Creates a new CostType1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.Title);}
		}
		/// <summary>Creates a new CostType1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// The audit accessors follow the same pattern as the other entities, so generic audit
			// filters apply unchanged.
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new CostType1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new CostType1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new CostType1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostType1FieldIndex.UpdatePersonId);}
		}
	}
}
