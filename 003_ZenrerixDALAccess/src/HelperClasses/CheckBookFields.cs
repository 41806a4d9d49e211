using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CheckBookEntity</summary>
	public class CheckBookFields
	{
		/// <summary>Creates a new CheckBookEntity.AccountId field instance</summary>
		public static EntityField2 AccountId 
		{
			// The cast to EntityField2 holds only because the factory is given a
			// CheckBookFieldIndex value; the getter adds no check of its own.
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.AccountId);}
		}

		/// <summary>Creates a new CheckBookEntity.EndNumber field instance</summary>
		public static EntityField2 EndNumber 
		{
			// EndNumber and StartNumber come back as two separate objects, so a range filter can
			// put each one on its own side of the comparison.
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.EndNumber);}
		}

		/// <summary>Creates a new CheckBookEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.Id);}
		}

		/// <summary>Creates a new CheckBookEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate 
		{
			// InsertDate, InsertPersonId, UpdateDate and UpdatePersonId are created here like any
			// other column, so queries can filter and sort on them too.
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new CheckBookEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new CheckBookEntity.IssueDate field instance</summary>
		public static EntityField2 IssueDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.IssueDate);}
		}

		/// <summary>Creates a new CheckBookEntity.StartNumber field instance</summary>
		public static EntityField2 StartNumber 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.StartNumber);}
		}

		/// <summary>Creates a new CheckBookEntity.Title field instance</summary>
		public static EntityField2 Title 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.Title);}
		}

		/// <summary>Creates a new CheckBookEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new CheckBookEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CheckBookFieldIndex.UpdatePersonId);}
		}
	}
}
#pragma warning restore 1591
