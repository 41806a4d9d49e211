///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
// Templates vendor: Solutions Design.
//////////////////////////////////////////////////////////////

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PersonUnitEntity</summary>
	public class PersonUnitFields
	{
		/// <summary>Creates a new PersonUnitEntity.Active field instance</summary>
		public static EntityField2 Active
		{
			// Each access creates a fresh instance, so predicates built from one read and sort
			// clauses built from another do not share settings such as aliases.
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.Active);}
		}
		/// <summary>Creates a new PersonUnitEntity.EndDate field instance</summary>
		public static EntityField2 EndDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.EndDate);}
		}
		/// <summary>Creates a new PersonUnitEntity.EntryDate field instance</summary>
		public static EntityField2 EntryDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.EntryDate);}
		}
		/// <summary>Creates a new PersonUnitEntity.GroupId_ field instance</summary>
		public static EntityField2 GroupId_
		{
			// The trailing underscore is part of the generated name and must match the
			// PersonUnitFieldIndex member exactly. Renaming one side alone breaks compilation.
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.GroupId_);}
		}
		/// <summary>Creates a new PersonUnitEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.Id);}
		}
		/// <summary>Creates a new PersonUnitEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new PersonUnitEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new PersonUnitEntity.IsOwner field instance</summary>
		public static EntityField2 IsOwner
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.IsOwner);}
		}
		/// <summary>Creates a new PersonUnitEntity.OwnerId field instance</summary>
		public static EntityField2 OwnerId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.OwnerId);}
		}
		/// <summary>Creates a new PersonUnitEntity.PersonCount field instance</summary>
		public static EntityField2 PersonCount
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.PersonCount);}
		}
		/// <summary>Creates a new PersonUnitEntity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.PersonId);}
		}
		/// <summary>Creates a new PersonUnitEntity.Portion field instance</summary>
		public static EntityField2 Portion
		{
			// Portion and PersonCount are exposed as plain fields here. Any arithmetic over them
			// has to be built by the caller in the query expression.
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.Portion);}
		}
		/// <summary>Creates a new PersonUnitEntity.RealState field instance</summary>
		public static EntityField2 RealState
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.RealState);}
		}
		/// <summary>Creates a new PersonUnitEntity.UnitId_ field instance</summary>
		public static EntityField2 UnitId_
		{
			// UnitId_ and UnitIdnew are separate fields with their own index members. Choosing one
			// over the other changes which column a filter reads.
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.UnitId_);}
		}
		/// <summary>Creates a new PersonUnitEntity.UnitIdnew field instance</summary>
		public static EntityField2 UnitIdnew
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.UnitIdnew);}
		}
		/// <summary>Creates a new PersonUnitEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new PersonUnitEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(PersonUnitFieldIndex.UpdatePersonId);}
		}
	}
}
