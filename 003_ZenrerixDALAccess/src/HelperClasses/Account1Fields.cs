using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Account1Entity</summary>
	public class Account1Fields
	{
		/// <summary>Creates a new Account1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// A new field object is built on each read, so aliasing it in one query does not
			// affect others that read Id.
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new Account1Entity.Name field instance</summary>
		public static EntityField2 Name
		{
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.Name);}
		}
		
		/// <summary>Creates a new Account1Entity.Enabled field instance</summary>
		public static EntityField2 Enabled
		{
			// The factory looks the field up by index alone, so a mistaken index value returns the
			// wrong column without any compile error.
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.Enabled);}
		}
		
		/// <summary>Creates a new Account1Entity.InitialAmount field instance</summary>
		public static EntityField2 InitialAmount
		{
			// Code that compares or totals this amount needs the same fresh instance in both the
			// select list and the filter only when an alias is set on it.
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.InitialAmount);}
		}
		
		/// <summary>Creates a new Account1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new Account1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new Account1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new Account1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Account1FieldIndex.UpdatePersonId);}
		}
	}
}
