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
	/// <summary>Field Creation Class for entity ProjectEntity</summary>
	public class ProjectFields
	{
		/// <summary>Creates a new ProjectEntity.Budget field instance</summary>
		public static EntityField2 Budget
		{
			// The getter returns a new field on each call, so adding it to both a predicate and a
			// sort expression does not couple the two.
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.Budget);}
		}
		/// <summary>Creates a new ProjectEntity.ConfirmedDate field instance</summary>
		public static EntityField2 ConfirmedDate
		{
			// Project has StartDate, EndDate and ConfirmedDate as three separate columns.
			// Filtering on one says nothing about the others.
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.ConfirmedDate);}
		}
		/// <summary>Creates a new ProjectEntity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.Description);}
		}
		/// <summary>Creates a new ProjectEntity.EndDate field instance</summary>
		public static EntityField2 EndDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.EndDate);}
		}
		/// <summary>Creates a new ProjectEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.Id);}
		}
		/// <summary>Creates a new ProjectEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ProjectEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ProjectEntity.ProjectName field instance</summary>
		public static EntityField2 ProjectName
		{
			// The name field is ProjectName, not Name as on PersonAssetType. Generic code that
			// looks fields up by name must allow for that.
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.ProjectName);}
		}
		/// <summary>Creates a new ProjectEntity.StartDate field instance</summary>
		public static EntityField2 StartDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.StartDate);}
		}
		/// <summary>Creates a new ProjectEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ProjectEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ProjectFieldIndex.UpdatePersonId);}
		}
	}
}
