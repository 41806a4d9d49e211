using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
using Zenrerix.DALAccess;
// __LLBLGENPRO_USER_CODE_REGION_END
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity AccountEntity</summary>
	public partial class AccountFields
	{
		/// <summary>Creates a new AccountEntity.Enabled field instance</summary>
		public static EntityField2 Enabled { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.Enabled);}}
		/// <summary>Creates a new AccountEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.Id);}}
		/// <summary>Creates a new AccountEntity.InitialAmount field instance</summary>
		public static EntityField2 InitialAmount { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.InitialAmount);}}
		/// <summary>Creates a new AccountEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.InsertDate);}}
		/// <summary>Creates a new AccountEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AccountEntity.Name field instance</summary>
		public static EntityField2 Name { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.Name);}}
		/// <summary>Creates a new AccountEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AccountEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AccountFieldIndex.UpdatePersonId);}}
	}
	/// <summary>Field Creation Class for entity AccountTransferEntity</summary>
	public partial class AccountTransferFields
	{
		/// <summary>Creates a new AccountTransferEntity.Amount field instance</summary>
		public static EntityField2 Amount { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.Amount);}}
		/// <summary>Creates a new AccountTransferEntity.CostId field instance</summary>
		public static EntityField2 CostId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.CostId);}}
		/// <summary>Creates a new AccountTransferEntity.DuesId field instance</summary>
		public static EntityField2 DuesId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.DuesId);}}
		/// <summary>Creates a new AccountTransferEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.Id);}}
		/// <summary>Creates a new AccountTransferEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.InsertDate);}}
		/// <summary>Creates a new AccountTransferEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AccountTransferEntity.SourceAccountId field instance</summary>
		public static EntityField2 SourceAccountId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.SourceAccountId);}}
		/// <summary>Creates a new AccountTransferEntity.TargetAccountId field instance</summary>
		public static EntityField2 TargetAccountId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.TargetAccountId);}}
		/// <summary>Creates a new AccountTransferEntity.TransferDate field instance</summary>
		public static EntityField2 TransferDate { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.TransferDate);}}
		/// <summary>Creates a new AccountTransferEntity.TransferTime field instance</summary>
		public static EntityField2 TransferTime { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.TransferTime);}}
		/// <summary>Creates a new AccountTransferEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AccountTransferEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AccountTransferFieldIndex.UpdatePersonId);}}
	}
	/// <summary>Field Creation Class for entity AsnadEntity</summary>
	public partial class AsnadFields
	{
		/// <summary>Creates a new AsnadEntity.Comment field instance</summary>
		public static EntityField2 Comment { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.Comment);}}
		/// <summary>Creates a new AsnadEntity.ContractId field instance</summary>
		public static EntityField2 ContractId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.ContractId);}}
		/// <summary>Creates a new AsnadEntity.ContractPeriodicServiceId field instance</summary>
		public static EntityField2 ContractPeriodicServiceId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.ContractPeriodicServiceId);}}
		/// <summary>Creates a new AsnadEntity.ContractTypeId field instance</summary>
		public static EntityField2 ContractTypeId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.ContractTypeId);}}
		/// <summary>Creates a new AsnadEntity.CostId field instance</summary>
		public static EntityField2 CostId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.CostId);}}
		/// <summary>Creates a new AsnadEntity.DuesId field instance</summary>
		public static EntityField2 DuesId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.DuesId);}}
		/// <summary>Creates a new AsnadEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.Id);}}
		/// <summary>Creates a new AsnadEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.InsertDate);}}
		/// <summary>Creates a new AsnadEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AsnadEntity.IssuedChequeId field instance</summary>
		public static EntityField2 IssuedChequeId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.IssuedChequeId);}}
		/// <summary>Creates a new AsnadEntity.NoteId field instance</summary>
		public static EntityField2 NoteId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.NoteId);}}
		/// <summary>Creates a new AsnadEntity.PersonId field instance</summary>
		public static EntityField2 PersonId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.PersonId);}}
		/// <summary>Creates a new AsnadEntity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.PersonUnitId);}}
		/// <summary>Creates a new AsnadEntity.ProjectId field instance</summary>
		public static EntityField2 ProjectId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.ProjectId);}}
		/// <summary>Creates a new AsnadEntity.RecMoneyId field instance</summary>
		public static EntityField2 RecMoneyId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.RecMoneyId);}}
		/// <summary>Creates a new AsnadEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AsnadEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AsnadFieldIndex.UpdatePersonId);}}
	}
	/// <summary>Field Creation Class for entity AssetEntity</summary>
	public partial class AssetFields
	{
		/// <summary>Creates a new AssetEntity.AssetTypeId field instance</summary>
		public static EntityField2 AssetTypeId { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.AssetTypeId);}}
		/// <summary>Creates a new AssetEntity.CountAmount field instance</summary>
		public static EntityField2 CountAmount { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.CountAmount);}}
		/// <summary>Creates a new AssetEntity.Description field instance</summary>
		public static EntityField2 Description { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.Description);}}
		/// <summary>Creates a new AssetEntity.GroupId field instance</summary>
		public static EntityField2 GroupId { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.GroupId);}}
		/// <summary>Creates a new AssetEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.Id);}}
		/// <summary>Creates a new AssetEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetEntity.IsFund field instance</summary>
		public static EntityField2 IsFund { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.IsFund);}}
		/// <summary>Creates a new AssetEntity.StockThresholdAlarm field instance</summary>
		public static EntityField2 StockThresholdAlarm { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.StockThresholdAlarm);}}
		/// <summary>Creates a new AssetEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetFieldIndex.UpdatePersonId);}}
	}
	/// <summary>Field Creation Class for entity AssetHistoryEntity</summary>
	public partial class AssetHistoryFields
	{
		/// <summary>Creates a new AssetHistoryEntity.Action field instance</summary>
		public static EntityField2 Action { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.Action);}}
		/// <summary>Creates a new AssetHistoryEntity.ActionDate field instance</summary>
		public static EntityField2 ActionDate { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.ActionDate);}}
		/// <summary>Creates a new AssetHistoryEntity.AssetId field instance</summary>
		public static EntityField2 AssetId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.AssetId);}}
		/// <summary>Creates a new AssetHistoryEntity.AssetserialId field instance</summary>
		public static EntityField2 AssetserialId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.AssetserialId);}}
		/// <summary>Creates a new AssetHistoryEntity.CostId field instance</summary>
		public static EntityField2 CostId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.CostId);}}
		/// <summary>Creates a new AssetHistoryEntity.CountAmount field instance</summary>
		public static EntityField2 CountAmount { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.CountAmount);}}
		/// <summary>Creates a new AssetHistoryEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.Id);}}
		/// <summary>Creates a new AssetHistoryEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetHistoryEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetHistoryEntity.PersonId field instance</summary>
		public static EntityField2 PersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.PersonId);}}
		/// <summary>Creates a new AssetHistoryEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetHistoryEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetHistoryFieldIndex.UpdatePersonId);}}
	}
	/// <summary>Field Creation Class for entity AssetSerialEntity</summary>
	public partial class AssetSerialFields
	{
		/// <summary>Creates a new AssetSerialEntity.AssetId field instance</summary>
		public static EntityField2 AssetId { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.AssetId);}}
		/// <summary>Creates a new AssetSerialEntity.AssetNumber field instance</summary>
		public static EntityField2 AssetNumber { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.AssetNumber);}}
		/// <summary>Creates a new AssetSerialEntity.CurrentValue field instance</summary>
		public static EntityField2 CurrentValue { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.CurrentValue);}}
		/// <summary>Creates a new AssetSerialEntity.Description field instance</summary>
		public static EntityField2 Description { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.Description);}}
		/// <summary>Creates a new AssetSerialEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.Id);}}
		/// <summary>Creates a new AssetSerialEntity.InitialValue field instance</summary>
		public static EntityField2 InitialValue { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.InitialValue);}}
		/// <summary>Creates a new AssetSerialEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetSerialEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetSerialEntity.InstallDate field instance</summary>
		public static EntityField2 InstallDate { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.InstallDate);}}
		/// <summary>Creates a new AssetSerialEntity.InstallPlace field instance</summary>
		public static EntityField2 InstallPlace { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.InstallPlace);}}
		/// <summary>Creates a new AssetSerialEntity.SerialNumber field instance</summary>
		public static EntityField2 SerialNumber { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.SerialNumber);}}
		/// <summary>Creates a new AssetSerialEntity.ServiceAlarmDays field instance</summary>
		public static EntityField2 ServiceAlarmDays { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.ServiceAlarmDays);}}
		/// <summary>Creates a new AssetSerialEntity.Status field instance</summary>
		public static EntityField2 Status { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.Status);}}
		/// <summary>Creates a new AssetSerialEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetSerialEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.UpdatePersonId);}}
		/// <summary>Creates a new AssetSerialEntity.WarrantyDate field instance</summary>
		public static EntityField2 WarrantyDate { get { return (EntityField2)EntityFieldFactory.Create(AssetSerialFieldIndex.WarrantyDate);}}
	}
	/// <summary>Field Creation Class for entity AssetTypeEntity</summary>
	public partial class AssetTypeFields
	{
		/// <summary>Creates a new AssetTypeEntity.Group field instance</summary>
		public static EntityField2 Group { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.Group);}}
		/// <summary>Creates a new AssetTypeEntity.Id field instance</summary>
		public static EntityField2 Id { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.Id);}}
		/// <summary>Creates a new AssetTypeEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.InsertDate);}}
		/// <summary>Creates a new AssetTypeEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.InsertPersonId);}}
		/// <summary>Creates a new AssetTypeEntity.Title field instance</summary>
		public static EntityField2 Title { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.Title);}}
		/// <summary>Creates a new AssetTypeEntity.TopGroup field instance</summary>
		public static EntityField2 TopGroup { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.TopGroup);}}
		/// <summary>Creates a new AssetTypeEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.UpdateDate);}}
		/// <summary>Creates a new AssetTypeEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId { get { return (EntityField2)EntityFieldFactory.Create(AssetTypeFieldIndex.UpdatePersonId);}}
	}
	

}
