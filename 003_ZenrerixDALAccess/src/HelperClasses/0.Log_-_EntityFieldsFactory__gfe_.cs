using System;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity LogEntity</summary>
	public class LogFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field Action.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Action 
		{
			// LogFieldIndex selects each column. A fresh call to EntityFieldFactory.Create runs on
			// every property read, and the result is cast to EntityField2.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.Action);}
		}

		/// <summary>Gets the EntityField2 object for the field ActionDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ActionDate 
		{
			// ActionDate and ActionTime are two separate fields. Ordering by date alone leaves
			// entries from the same date unordered by time unless ActionTime is added as a second
			// sort field.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.ActionDate);}
		}

		/// <summary>Gets the EntityField2 object for the field ActionTime.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ActionTime 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.ActionTime);}
		}

		/// <summary>Gets the EntityField2 object for the field Description.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.Description);}
		}

		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field ItemId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ItemId 
		{
			// ItemId and Section are separate fields with their own index values.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.ItemId);}
		}

		/// <summary>Gets the EntityField2 object for the field Section.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Section 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.Section);}
		}

		/// <summary>Gets the EntityField2 object for the field UserId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UserId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(LogFieldIndex.UserId);}
		}
		#endregion
	}
}
