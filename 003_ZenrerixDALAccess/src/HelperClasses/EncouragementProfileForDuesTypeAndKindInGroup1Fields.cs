/*
 * Hands out LLBLGen adapter-style EntityField2 objects for the ten fields of
 * EncouragementProfileForDuesTypeAndKindInGroup1Entity that this class exposes, for use in
 * predicates, sort clauses and projections. Each static getter passes one value of the matching
 * field-index enum to EntityFieldFactory.Create and casts the result. The class holds no fields
 * and no state, so the getters can be called in any order without touching shared data here.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity EncouragementProfileForDuesTypeAndKindInGroup1Entity</summary>
	public class EncouragementProfileForDuesTypeAndKindInGroup1Fields
	{
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The factory returns a general field type. The direct cast means a result of any
			// other type throws InvalidCastException right here, while a null result passes
			// through as null. Every later getter follows this same pattern.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.Active field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Nothing is cached, so every read of Active calls the factory again. Changing the
			// returned object, for example by giving it an alias, does not alter what the next
			// caller gets from this property.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.Active);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.EncouragementProfileId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EncouragementProfileId
		{
			// The enum member passed must name the same column as the property. If the two drifted
			// apart, the property would silently stand for another column, and nothing here would
			// catch it.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.EncouragementProfileId);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.DuesTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesTypeId
		{
			// EntityField2 overloads the comparison operators, so an expression such as DuesTypeId
			// == someValue yields a predicate object rather than a bool, ready to add to a filter.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.DuesTypeId);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.DuesKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesKindId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.DuesKindId);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.GroupId);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The last four getters use the same index enum as the rest. Adding a column to this
			// entity needs both a new enum member and a new getter here, since nothing builds
			// these properties from the enum.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new EncouragementProfileForDuesTypeAndKindInGroup1Entity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex.UpdatePersonId);}
		}
	}
}
