using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
#pragma warning disable 1591

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity CallEntity</summary>
	public class CallFields
	{
		/// <summary>Creates a new CallEntity.Answered field instance</summary>
		public static EntityField2 Answered 
		{
			// Each read builds a new field object, so a filter or sort can change its alias or
			// expression without touching other queries that use the same column.
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.Answered);}
		}

		/// <summary>Creates a new CallEntity.CallDateTime field instance</summary>
		public static EntityField2 CallDateTime 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.CallDateTime);}
		}

		/// <summary>Creates a new CallEntity.Id field instance</summary>
		public static EntityField2 Id 
		{
			// Id is built the same way as the other fields, so a filter on it takes its own object
			// and leaves other queries alone.
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.Id);}
		}

		/// <summary>Creates a new CallEntity.Note field instance</summary>
		public static EntityField2 Note 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.Note);}
		}

		/// <summary>Creates a new CallEntity.Number field instance</summary>
		public static EntityField2 Number 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.Number);}
		}

		/// <summary>Creates a new CallEntity.PersonId field instance</summary>
		public static EntityField2 PersonId 
		{
			get { return (EntityField2)EntityFieldFactory.Create(CallFieldIndex.PersonId);}
		}
	}
}
#pragma warning restore 1591
