namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity AssetSerialEntity</summary>
	public class AssetSerial1Fields
	{
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'Id'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.Id);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'AssetId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.AssetId);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'SerialNumber'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.SerialNumber);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'AssetNumber'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetNumber { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.AssetNumber);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'Status'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Status { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.Status);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'Description'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.Description);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'InstallDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InstallDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.InstallDate);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'InstallPlace'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InstallPlace { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.InstallPlace);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'ServiceAlarmDays'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ServiceAlarmDays { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.ServiceAlarmDays);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'InitialValue'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InitialValue { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.InitialValue);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'CurrentValue'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CurrentValue { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.CurrentValue);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'WarrantyDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 WarrantyDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.WarrantyDate);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'InsertDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'InsertPersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'UpdateDate'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetSerial1Fields Field instance for field 'UpdatePersonId'.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId { get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(AssetSerial1FieldIndex.UpdatePersonId);}}
	}
}
