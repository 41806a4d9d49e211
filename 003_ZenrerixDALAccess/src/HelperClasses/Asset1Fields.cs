using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Asset1Entity</summary>
	public class Asset1Fields
	{
		/// <summary>Creates a new Asset1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each read builds a new field object, so aliases or expressions set on it do not
			// carry over to other reads of Id.
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new Asset1Entity.AssetTypeId field instance</summary>
		public static EntityField2 AssetTypeId
		{
			// AssetTypeId and GroupId are separate columns; grouping by both needs both fields in
			// the group clause.
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.AssetTypeId);}
		}
		
		/// <summary>Creates a new Asset1Entity.GroupId field instance</summary>
		public static EntityField2 GroupId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.GroupId);}
		}
		
		/// <summary>Creates a new Asset1Entity.CountAmount field instance</summary>
		public static EntityField2 CountAmount
		{
			// CountAmount and StockThresholdAlarm are separate fields, and a comparison between
			// them needs both taken from these getters.
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.CountAmount);}
		}
		
		/// <summary>Creates a new Asset1Entity.Description field instance</summary>
		public static EntityField2 Description
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.Description);}
		}
		
		/// <summary>Creates a new Asset1Entity.IsFund field instance</summary>
		public static EntityField2 IsFund
		{
			// The cast to EntityField2 depends on the factory output for this index and fails at
			// run time if that output changes type.
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.IsFund);}
		}
		
		/// <summary>Creates a new Asset1Entity.StockThresholdAlarm field instance</summary>
		public static EntityField2 StockThresholdAlarm
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.StockThresholdAlarm);}
		}
		
		/// <summary>Creates a new Asset1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new Asset1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new Asset1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new Asset1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asset1FieldIndex.UpdatePersonId);}
		}
	}
}
