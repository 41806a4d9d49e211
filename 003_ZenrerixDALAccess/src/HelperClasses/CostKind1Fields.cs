///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CostKind1Entity</summary>
	public class CostKind1Fields
	{
		/// <summary>Creates a new CostKind1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each property maps one enum value of CostKind1FieldIndex to a new field object;
			// adding a column needs both a new index member and a new accessor.
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.Id);}
		}
		/// <summary>Creates a new CostKind1Entity.Title field instance</summary>
		public static EntityField2 Title
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.Title);}
		}
		/// <summary>Creates a new CostKind1Entity.Group field instance</summary>
		public static EntityField2 Group
		{
			// Group and TopGroup are separate columns, so queries that group on them must pick
			// which one to filter by.
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.Group);}
		}
		/// <summary>Creates a new CostKind1Entity.TopGroup field instance</summary>
		public static EntityField2 TopGroup
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.TopGroup);}
		}
		/// <summary>Creates a new CostKind1Entity.IsSystematic field instance</summary>
		public static EntityField2 IsSystematic
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.IsSystematic);}
		}
		/// <summary>Creates a new CostKind1Entity.ContractorId field instance</summary>
		public static EntityField2 ContractorId
		{
			// ContractorId and CostTypeId serve as keys for joining to related records in queries.
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.ContractorId);}
		}
		/// <summary>Creates a new CostKind1Entity.CostTypeId field instance</summary>
		public static EntityField2 CostTypeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.CostTypeId);}
		}
		/// <summary>Creates a new CostKind1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			// The audit fields return new instances like every other accessor, so sharing one
			// across two predicates in a single query needs no copying.
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new CostKind1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new CostKind1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new CostKind1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(CostKind1FieldIndex.UpdatePersonId);}
		}
	}
}
