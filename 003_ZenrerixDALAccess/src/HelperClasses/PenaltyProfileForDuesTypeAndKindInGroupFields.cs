/*
 * Supplies EntityField2 objects for PenaltyProfileForDuesTypeAndKindInGroupEntity, one static
 * property per field. Each property passes a PenaltyProfileForDuesTypeAndKindInGroupFieldIndex
 * member to EntityFieldFactory.Create and casts the result. Like PenaltyProfileFields, the class
 * keeps no state, so reads need no setup or order and each read repeats the factory call.
 * DuesKindId, DuesTypeId, GroupId and PenaltyProfileId sit beside Id, Active and the insert and
 * update fields.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyProfileForDuesTypeAndKindInGroupEntity</summary>
	public class PenaltyProfileForDuesTypeAndKindInGroupFields
	{
		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.Active field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Uses this entity's own index enum, not PenaltyProfileFieldIndex, so this is a
			// different field from PenaltyProfileFields.Active even though the name is the same.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.Active);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.DuesKindId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId
		{
			// Resolves DuesKindId. Only the field object is built here; any join to another entity
			// must be set up by the caller.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.DuesKindId);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.DuesTypeId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId
		{
			// Resolves DuesTypeId, using a separate index member from DuesKindId.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.DuesTypeId);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.GroupId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			// Resolves GroupId through the same factory-and-cast path.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.GroupId);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.Id field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Resolves this entity's own Id, which is separate from PenaltyProfileId.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.Id);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.InsertDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// Resolves InsertDate for this entity; the getter does not touch any stored value.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.InsertPersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			// Resolves InsertPersonId with this entity's index enum.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.PenaltyProfileId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PenaltyProfileId
		{
			// Resolves PenaltyProfileId. No relation to PenaltyProfileFields.Id is set up here, so
			// matching the two in a query is the caller's task.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.PenaltyProfileId);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.UpdateDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			// Resolves UpdateDate through the same path as the other getters.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new PenaltyProfileForDuesTypeAndKindInGroupEntity.UpdatePersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// Resolves UpdatePersonId, the last property in the class.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileForDuesTypeAndKindInGroupFieldIndex.UpdatePersonId);}
		}
	}
}
