using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity SmslogEntity</summary>
	public class SmslogFields
	{
		/// <summary>Creates a new SmslogEntity.AttemptCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AttemptCount
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.AttemptCount)); }
		}

		/// <summary>Creates a new SmslogEntity.Body field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Body
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.Body)); }
		}

		/// <summary>Creates a new SmslogEntity.CreateDateTime field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CreateDateTime
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.CreateDateTime)); }
		}

		/// <summary>Creates a new SmslogEntity.ErrorText field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ErrorText
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.ErrorText)); }
		}

		/// <summary>Creates a new SmslogEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.Id)); }
		}

		/// <summary>Creates a new SmslogEntity.Mobile field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.Mobile)); }
		}

		/// <summary>Creates a new SmslogEntity.SentDateTime field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SentDateTime
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.SentDateTime)); }
		}

		/// <summary>Creates a new SmslogEntity.SmsKey field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SmsKey
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.SmsKey)); }
		}

		/// <summary>Creates a new SmslogEntity.Status field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Status
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.Status)); }
		}

		/// <summary>Creates a new SmslogEntity.UserId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UserId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(SmslogFieldIndex.UserId)); }
		}
	}
}
