namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Smslog's fields</summary>
	public class Smslog1Fields
	{
		/// <summary>Creates a new Smslog1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.Id); }}
		/// <summary>Creates a new Smslog1Fields.Mobile field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.Mobile); }}
		/// <summary>Creates a new Smslog1Fields.UserId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UserId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.UserId); }}
		/// <summary>Creates a new Smslog1Fields.CreateDateTime field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CreateDateTime { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.CreateDateTime); }}
		/// <summary>Creates a new Smslog1Fields.SentDateTime field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SentDateTime { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.SentDateTime); }}
		/// <summary>Creates a new Smslog1Fields.Body field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Body { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.Body); }}
		/// <summary>Creates a new Smslog1Fields.Status field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Status { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.Status); }}
		/// <summary>Creates a new Smslog1Fields.ErrorText field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ErrorText { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.ErrorText); }}
		/// <summary>Creates a new Smslog1Fields.AttemptCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AttemptCount { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.AttemptCount); }}
		/// <summary>Creates a new Smslog1Fields.SmsKey field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SmsKey { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Smslog1FieldIndex.SmsKey); }}
	}
}
