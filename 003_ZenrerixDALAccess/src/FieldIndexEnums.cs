namespace Zenrerix.DALAccess
{
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Account1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Name,
		/// <summary>fieldname</summary>
		Enabled,
		/// <summary>fieldname</summary>
		InitialAmount,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AccountFieldIndex
	{
		/// <summary>fieldname</summary>
		Enabled,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InitialAmount,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		Name,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AccountTransfer1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		SourceAccountId,
		/// <summary>fieldname</summary>
		TargetAccountId,
		/// <summary>fieldname</summary>
		TransferDate,
		/// <summary>fieldname</summary>
		TransferTime,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AccountTransferFieldIndex
	{
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		SourceAccountId,
		/// <summary>fieldname</summary>
		TargetAccountId,
		/// <summary>fieldname</summary>
		TransferDate,
		/// <summary>fieldname</summary>
		TransferTime,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Asnad1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		NoteId,
		/// <summary>fieldname</summary>
		RecMoneyId,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		IssuedChequeId,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		ContractTypeId,
		/// <summary>fieldname</summary>
		ContractPeriodicServiceId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AsnadFieldIndex
	{
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		ContractPeriodicServiceId,
		/// <summary>fieldname</summary>
		ContractTypeId,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IssuedChequeId,
		/// <summary>fieldname</summary>
		NoteId,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		RecMoneyId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Asset1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		AssetTypeId,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		CountAmount,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		IsFund,
		/// <summary>fieldname</summary>
		StockThresholdAlarm,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetFieldIndex
	{
		/// <summary>fieldname</summary>
		AssetTypeId,
		/// <summary>fieldname</summary>
		CountAmount,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IsFund,
		/// <summary>fieldname</summary>
		StockThresholdAlarm,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetHistory1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		ActionDate,
		/// <summary>fieldname</summary>
		Action,
		/// <summary>fieldname</summary>
		CountAmount,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		AssetserialId,
		/// <summary>fieldname</summary>
		AssetId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetHistoryFieldIndex
	{
		/// <summary>fieldname</summary>
		Action,
		/// <summary>fieldname</summary>
		ActionDate,
		/// <summary>fieldname</summary>
		AssetId,
		/// <summary>fieldname</summary>
		AssetserialId,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		CountAmount,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetSerial1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		AssetId,
		/// <summary>fieldname</summary>
		SerialNumber,
		/// <summary>fieldname</summary>
		AssetNumber,
		/// <summary>fieldname</summary>
		Status,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		InstallDate,
		/// <summary>fieldname</summary>
		InstallPlace,
		/// <summary>fieldname</summary>
		ServiceAlarmDays,
		/// <summary>fieldname</summary>
		InitialValue,
		/// <summary>fieldname</summary>
		CurrentValue,
		/// <summary>fieldname</summary>
		WarrantyDate,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetSerialFieldIndex
	{
		/// <summary>fieldname</summary>
		AssetId,
		/// <summary>fieldname</summary>
		AssetNumber,
		/// <summary>fieldname</summary>
		CurrentValue,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InitialValue,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		InstallDate,
		/// <summary>fieldname</summary>
		InstallPlace,
		/// <summary>fieldname</summary>
		SerialNumber,
		/// <summary>fieldname</summary>
		ServiceAlarmDays,
		/// <summary>fieldname</summary>
		Status,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>fieldname</summary>
		WarrantyDate,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetType1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum AssetTypeFieldIndex
	{
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Call1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		CallDateTime,
		/// <summary>fieldname</summary>
		Number,
		/// <summary>fieldname</summary>
		Answered,
		/// <summary>fieldname</summary>
		Note,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CallFieldIndex
	{
		/// <summary>fieldname</summary>
		Answered,
		/// <summary>fieldname</summary>
		CallDateTime,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Note,
		/// <summary>fieldname</summary>
		Number,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CheckBook1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		AccountId,
		/// <summary>fieldname</summary>
		IssueDate,
		/// <summary>fieldname</summary>
		StartNumber,
		/// <summary>fieldname</summary>
		EndNumber,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CheckBookFieldIndex
	{
		/// <summary>fieldname</summary>
		AccountId,
		/// <summary>fieldname</summary>
		EndNumber,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IssueDate,
		/// <summary>fieldname</summary>
		StartNumber,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CoefficientStage1FieldIndex
	{
		/// <summary>fieldname</summary>
		StageNo,
		/// <summary>fieldname</summary>
		StageValue,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CoefficientStageFieldIndex
	{
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		StageNo,
		/// <summary>fieldname</summary>
		StageValue,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Contract1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		StartDate,
		/// <summary>fieldname</summary>
		EndDate,
		/// <summary>fieldname</summary>
		ContractTypeId,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		HaveReminder,
		/// <summary>fieldname</summary>
		ContractorId,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		PaymentsNumber,
		/// <summary>fieldname</summary>
		PaymentsAmount,
		/// <summary>fieldname</summary>
		PeriodicServicesDays,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum ContractFieldIndex
	{
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		ContractorId,
		/// <summary>fieldname</summary>
		ContractTypeId,
		/// <summary>fieldname</summary>
		EndDate,
		/// <summary>fieldname</summary>
		HaveReminder,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		PaymentsAmount,
		/// <summary>fieldname</summary>
		PaymentsNumber,
		/// <summary>fieldname</summary>
		PeriodicServicesDays,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		StartDate,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum ContractPeriodicService1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		ServiceDate,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum ContractPeriodicServiceFieldIndex
	{
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		ServiceDate,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum ContractType1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		Mandatory,
		/// <summary>fieldname</summary>
		HaveReminder,
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum ContractTypeFieldIndex
	{
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		HaveReminder,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		Mandatory,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Cost1FieldIndex
	{
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		CostDate,
		/// <summary>fieldname</summary>
		StartDate,
		/// <summary>fieldname</summary>
		FinishDate,
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		AccountId_,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		GroupUsage,
		/// <summary>fieldname</summary>
		Paid,
		/// <summary>fieldname</summary>
		PaidDate,
		/// <summary>fieldname</summary>
		MoneyT,
		/// <summary>fieldname</summary>
		Contractor,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		Subscription,
		/// <summary>fieldname</summary>
		ConsumptionAmount,
		/// <summary>fieldname</summary>
		Branch,
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		Divided,
		/// <summary>fieldname</summary>
		DivisionDate,
		/// <summary>fieldname</summary>
		DividedBySystem,
		/// <summary>fieldname</summary>
		DivisionDescription,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostFieldIndex
	{
		/// <summary>fieldname</summary>
		AccountId_,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		Branch,
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		ConsumptionAmount,
		/// <summary>fieldname</summary>
		ContractId,
		/// <summary>fieldname</summary>
		Contractor,
		/// <summary>fieldname</summary>
		CostDate,
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		Divided,
		/// <summary>fieldname</summary>
		DividedBySystem,
		/// <summary>fieldname</summary>
		DivisionDate,
		/// <summary>fieldname</summary>
		DivisionDescription,
		/// <summary>fieldname</summary>
		FinishDate,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		GroupUsage,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		MoneyT,
		/// <summary>fieldname</summary>
		Paid,
		/// <summary>fieldname</summary>
		PaidDate,
		/// <summary>fieldname</summary>
		ProjectId,
		/// <summary>fieldname</summary>
		StartDate,
		/// <summary>fieldname</summary>
		Subscription,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostKind1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		ContractorId,
		/// <summary>fieldname</summary>
		CostTypeId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostKindFieldIndex
	{
		/// <summary>fieldname</summary>
		ContractorId,
		/// <summary>fieldname</summary>
		CostTypeId,
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostPriceRange1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		RangeFrom,
		/// <summary>fieldname</summary>
		RangeTo,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		SubtractionItem,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostPriceRangeFieldIndex
	{
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		CostKindId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		RangeFrom,
		/// <summary>fieldname</summary>
		RangeTo,
		/// <summary>fieldname</summary>
		SubtractionItem,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostType1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CostTypeFieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CreditLock1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		GroupId_,
		/// <summary>fieldname</summary>
		UnitId_,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		LockType,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		LockDate,
		/// <summary>fieldname</summary>
		UnlockDate,
		/// <summary>fieldname</summary>
		UnlockReason,
		/// <summary>fieldname</summary>
		UnitIdnew,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum CreditLockFieldIndex
	{
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		GroupId_,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		LockDate,
		/// <summary>fieldname</summary>
		LockType,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		UnitId_,
		/// <summary>fieldname</summary>
		UnitIdnew,
		/// <summary>fieldname</summary>
		UnlockDate,
		/// <summary>fieldname</summary>
		UnlockReason,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Discount1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		Canceled,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DiscountFieldIndex
	{
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		Canceled,
		/// <summary>fieldname</summary>
		Comment,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum Due1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		AdditionalTitle,
		/// <summary>fieldname</summary>
		DuesDate,
		/// <summary>fieldname</summary>
		Paid,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		PaidAmount,
		/// <summary>fieldname</summary>
		PaidDate,
		/// <summary>fieldname</summary>
		UnitIdnew,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		Shared,
		/// <summary>fieldname</summary>
		NoPenalty,
		/// <summary>fieldname</summary>
		Comments,
		/// <summary>fieldname</summary>
		DuesKindId,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		PaymentDeadline,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DueFieldIndex
	{
		/// <summary>fieldname</summary>
		AdditionalTitle,
		/// <summary>fieldname</summary>
		Amount,
		/// <summary>fieldname</summary>
		Comments,
		/// <summary>fieldname</summary>
		CostId,
		/// <summary>fieldname</summary>
		DuesDate,
		/// <summary>fieldname</summary>
		DuesKindId,
		/// <summary>fieldname</summary>
		GroupId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		NoPenalty,
		/// <summary>fieldname</summary>
		Paid,
		/// <summary>fieldname</summary>
		PaidAmount,
		/// <summary>fieldname</summary>
		PaidDate,
		/// <summary>fieldname</summary>
		PaymentDeadline,
		/// <summary>fieldname</summary>
		PersonId,
		/// <summary>fieldname</summary>
		PersonUnitId,
		/// <summary>fieldname</summary>
		Shared,
		/// <summary>fieldname</summary>
		UnitIdnew,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesKind1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		HavePenalty,
		/// <summary>fieldname</summary>
		DuesTypeId,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesKindFieldIndex
	{
		/// <summary>fieldname</summary>
		DuesTypeId,
		/// <summary>fieldname</summary>
		Group,
		/// <summary>fieldname</summary>
		HavePenalty,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		IsSystematic,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		TopGroup,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesPenaltyProfileStatu1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		PenaltyProfileId,
		/// <summary>fieldname</summary>
		LastPenaltyDate,
		/// <summary>fieldname</summary>
		NumberOfOccurrence,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesPenaltyProfileStatuFieldIndex
	{
		/// <summary>fieldname</summary>
		DuesId,
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		LastPenaltyDate,
		/// <summary>fieldname</summary>
		NumberOfOccurrence,
		/// <summary>fieldname</summary>
		PenaltyProfileId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesType1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum DuesTypeFieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
	/// <summary>Enum FieldIndex. Enum definition used to specify index based fields.</summary>
	public enum EncouragementProfile1FieldIndex
	{
		/// <summary>fieldname</summary>
		Id,
		/// <summary>fieldname</summary>
		Title,
		/// <summary>fieldname</summary>
		PaidOnline,
		/// <summary>fieldname</summary>
		PaidOnlineAmountOn,
		/// <summary>fieldname</summary>
		PaidOnlineAmount,
		/// <summary>fieldname</summary>
		PaidOnlinePercentOn,
		/// <summary>fieldname</summary>
		PaidOnlinePercent,
		/// <summary>fieldname</summary>
		PaidToDate,
		/// <summary>fieldname</summary>
		PaidToDateDay,
		/// <summary>fieldname</summary>
		PaidToDateAmountOn,
		/// <summary>fieldname</summary>
		PaidToDateAmount,
		/// <summary>fieldname</summary>
		PaidToDatePercentOn,
		/// <summary>fieldname</summary>
		PaidToDatePercent,
		/// <summary>fieldname</summary>
		EnoughCreditOn,
		/// <summary>fieldname</summary>
		EnoughCreditAmountOn,
		/// <summary>fieldname</summary>
		EnoughCreditAmount,
		/// <summary>fieldname</summary>
		EnoughCreditPercentOn,
		/// <summary>fieldname</summary>
		EnoughCreditPercent,
		/// <summary>fieldname</summary>
		GoodDealler,
		/// <summary>fieldname</summary>
		GoodDeallerMonths,
		/// <summary>fieldname</summary>
		GoodDeallerToDay,
		/// <summary>fieldname</summary>
		GoodDeallerAmountOn,
		/// <summary>fieldname</summary>
		GoodDeallerAmount,
		/// <summary>fieldname</summary>
		GoodDeallerPercentOn,
		/// <summary>fieldname</summary>
		GoodDeallerPercent,
		/// <summary>fieldname</summary>
		Description,
		/// <summary>fieldname</summary>
		MaxAmountOn,
		/// <summary>fieldname</summary>
		MaxAmount,
		/// <summary>fieldname</summary>
		MaxPercentOn,
		/// <summary>fieldname</summary>
		MaxPercent,
		/// <summary>fieldname</summary>
		OnlyForWithoutDebtPerson,
		/// <summary>fieldname</summary>
		InsertDate,
		/// <summary>fieldname</summary>
		InsertPersonId,
		/// <summary>fieldname</summary>
		UpdateDate,
		/// <summary>fieldname</summary>
		UpdatePersonId,
		/// <summary>number of fields in enum</summary>
		AmountOfFields
	}
}
