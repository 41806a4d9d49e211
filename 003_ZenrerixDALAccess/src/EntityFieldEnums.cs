namespace Zenrerix.DALAccess
{
	///<summary>
	///Enum definition of the fields for the PrePaymentEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum PrePaymentFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>CostId. </summary>
		CostId,
		///<summary>Description. </summary>
		Description,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PaymentDate. </summary>
		PaymentDate,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the Project1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Project1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>ProjectName. </summary>
		ProjectName,
		///<summary>ConfirmedDate. </summary>
		ConfirmedDate,
		///<summary>Budget. </summary>
		Budget,
		///<summary>StartDate. </summary>
		StartDate,
		///<summary>EndDate. </summary>
		EndDate,
		///<summary>Description. </summary>
		Description,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ProjectEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ProjectFieldIndex
	{
		///<summary>Budget. </summary>
		Budget,
		///<summary>ConfirmedDate. </summary>
		ConfirmedDate,
		///<summary>Description. </summary>
		Description,
		///<summary>EndDate. </summary>
		EndDate,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>ProjectName. </summary>
		ProjectName,
		///<summary>StartDate. </summary>
		StartDate,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecMoney1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecMoney1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>FkUnitId_. </summary>
		FkUnitId_,
		///<summary>RecDate. </summary>
		RecDate,
		///<summary>Amount. </summary>
		Amount,
		///<summary>PayerId. </summary>
		PayerId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>ResidNo. </summary>
		ResidNo,
		///<summary>IsCancel. </summary>
		IsCancel,
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>PayKind. </summary>
		PayKind,
		///<summary>ReferenceId. </summary>
		ReferenceId,
		///<summary>OldCredit. </summary>
		OldCredit,
		///<summary>NewCredit. </summary>
		NewCredit,
		///<summary>ExtraPaid. </summary>
		ExtraPaid,
		///<summary>OnlineOrderId. </summary>
		OnlineOrderId,
		///<summary>ChequeId. </summary>
		ChequeId,
		///<summary>RemainingDuesAmount. </summary>
		RemainingDuesAmount,
		///<summary>RealReceivedDate. </summary>
		RealReceivedDate,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>ManualPaymentId. </summary>
		ManualPaymentId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecMoneyDetail1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecMoneyDetail1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>IncomeId_. </summary>
		IncomeId_,
		///<summary>MonthlyChargeId_. </summary>
		MonthlyChargeId_,
		///<summary>OtherExpenseId_. </summary>
		OtherExpenseId_,
		///<summary>PartialAmount. </summary>
		PartialAmount,
		///<summary>PayDate. </summary>
		PayDate,
		///<summary>IsCanceled. </summary>
		IsCanceled,
		///<summary>BehalfOf. </summary>
		BehalfOf,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecMoneyDetailEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecMoneyDetailFieldIndex
	{
		///<summary>BehalfOf. </summary>
		BehalfOf,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>IncomeId_. </summary>
		IncomeId_,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>IsCanceled. </summary>
		IsCanceled,
		///<summary>MonthlyChargeId_. </summary>
		MonthlyChargeId_,
		///<summary>OtherExpenseId_. </summary>
		OtherExpenseId_,
		///<summary>PartialAmount. </summary>
		PartialAmount,
		///<summary>PayDate. </summary>
		PayDate,
		///<summary>RecMoneyId. </summary>
		RecMoneyId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecMoneyEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecMoneyFieldIndex
	{
		///<summary>AccountId. </summary>
		AccountId,
		///<summary>Amount. </summary>
		Amount,
		///<summary>ChequeId. </summary>
		ChequeId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>ExtraPaid. </summary>
		ExtraPaid,
		///<summary>FkUnitId_. </summary>
		FkUnitId_,
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>IsCancel. </summary>
		IsCancel,
		///<summary>ManualPaymentId. </summary>
		ManualPaymentId,
		///<summary>NewCredit. </summary>
		NewCredit,
		///<summary>OldCredit. </summary>
		OldCredit,
		///<summary>OnlineOrderId. </summary>
		OnlineOrderId,
		///<summary>PayerId. </summary>
		PayerId,
		///<summary>PayKind. </summary>
		PayKind,
		///<summary>RealReceivedDate. </summary>
		RealReceivedDate,
		///<summary>RecDate. </summary>
		RecDate,
		///<summary>ReferenceId. </summary>
		ReferenceId,
		///<summary>RemainingDuesAmount. </summary>
		RemainingDuesAmount,
		///<summary>ResidNo. </summary>
		ResidNo,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ReceivedCheque1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ReceivedCheque1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Number. </summary>
		Number,
		///<summary>Bank. </summary>
		Bank,
		///<summary>Branch. </summary>
		Branch,
		///<summary>Owner. </summary>
		Owner,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Amount. </summary>
		Amount,
		///<summary>RecAmountDate. </summary>
		RecAmountDate,
		///<summary>ReturnBackDate. </summary>
		ReturnBackDate,
		///<summary>RecId_. </summary>
		RecId_,
		///<summary>IncId_. </summary>
		IncId_,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ReceivedChequeEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ReceivedChequeFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>Bank. </summary>
		Bank,
		///<summary>Branch. </summary>
		Branch,
		///<summary>ChequeDate. </summary>
		ChequeDate,
		///<summary>Id. </summary>
		Id,
		///<summary>IncId_. </summary>
		IncId_,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Number. </summary>
		Number,
		///<summary>Owner. </summary>
		Owner,
		///<summary>RecAmountDate. </summary>
		RecAmountDate,
		///<summary>RecId_. </summary>
		RecId_,
		///<summary>ReturnBackDate. </summary>
		ReturnBackDate,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ReceivedLoan1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ReceivedLoan1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Amount. </summary>
		Amount,
		///<summary>ReturnedAmount. </summary>
		ReturnedAmount,
		///<summary>LoanDate. </summary>
		LoanDate,
		///<summary>CostId. </summary>
		CostId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Description. </summary>
		Description,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ReceivedLoanEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ReceivedLoanFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>CostId. </summary>
		CostId,
		///<summary>Description. </summary>
		Description,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>LoanDate. </summary>
		LoanDate,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>ReturnedAmount. </summary>
		ReturnedAmount,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecurringCost1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecurringCost1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>Amount. </summary>
		Amount,
		///<summary>FromDate. </summary>
		FromDate,
		///<summary>ToDate. </summary>
		ToDate,
		///<summary>Comment. </summary>
		Comment,
		///<summary>BankAccount_. </summary>
		BankAccount_,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Contractor. </summary>
		Contractor,
		///<summary>ProjectId. </summary>
		ProjectId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecurringCostEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecurringCostFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>BankAccount_. </summary>
		BankAccount_,
		///<summary>Comment. </summary>
		Comment,
		///<summary>Contractor. </summary>
		Contractor,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>FromDate. </summary>
		FromDate,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>ProjectId. </summary>
		ProjectId,
		///<summary>ToDate. </summary>
		ToDate,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecurringDue1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecurringDue1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Amount. </summary>
		Amount,
		///<summary>Comments. </summary>
		Comments,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>FromDate. </summary>
		FromDate,
		///<summary>ToDate. </summary>
		ToDate,
		///<summary>AdditionalTitle. </summary>
		AdditionalTitle,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RecurringDueEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RecurringDueFieldIndex
	{
		///<summary>AdditionalTitle. </summary>
		AdditionalTitle,
		///<summary>Amount. </summary>
		Amount,
		///<summary>Comments. </summary>
		Comments,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>FromDate. </summary>
		FromDate,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>ToDate. </summary>
		ToDate,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ResidenceRecord1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ResidenceRecord1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>ChangeDate. </summary>
		ChangeDate,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>StatusId. </summary>
		StatusId,
		///<summary>PersonCount. </summary>
		PersonCount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ResidenceRecordEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ResidenceRecordFieldIndex
	{
		///<summary>ChangeDate. </summary>
		ChangeDate,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PersonCount. </summary>
		PersonCount,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>StatusId. </summary>
		StatusId,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ResidenceStatu1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ResidenceStatu1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Status. </summary>
		Status,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the ResidenceStatuEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum ResidenceStatuFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Status. </summary>
		Status,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the Role1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Role1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>RoleName. </summary>
		RoleName,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RoleEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RoleFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>RoleName. </summary>
		RoleName,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RoleSectionAccess1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RoleSectionAccess1FieldIndex
	{
		///<summary>SectionId. </summary>
		SectionId,
		///<summary>RoleId. </summary>
		RoleId,
		///<summary>AllowView. </summary>
		AllowView,
		///<summary>AllowEdit. </summary>
		AllowEdit,
		///<summary>AllowAdd. </summary>
		AllowAdd,
		///<summary>AllowDelete. </summary>
		AllowDelete,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the RoleSectionAccessEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum RoleSectionAccessFieldIndex
	{
		///<summary>AllowAdd. </summary>
		AllowAdd,
		///<summary>AllowDelete. </summary>
		AllowDelete,
		///<summary>AllowEdit. </summary>
		AllowEdit,
		///<summary>AllowView. </summary>
		AllowView,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>RoleId. </summary>
		RoleId,
		///<summary>SectionId. </summary>
		SectionId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the Section1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Section1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Name. </summary>
		Name,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the SectionEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum SectionFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Name. </summary>
		Name,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the Setting1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Setting1FieldIndex
	{
		///<summary>Variable. </summary>
		Variable,
		///<summary>Vvalue. </summary>
		Vvalue,
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the SettingEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum SettingFieldIndex
	{
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>Variable. </summary>
		Variable,
		///<summary>Vvalue. </summary>
		Vvalue,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the Smslog1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Smslog1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Mobile. </summary>
		Mobile,
		///<summary>UserId. </summary>
		UserId,
		///<summary>CreateDateTime. </summary>
		CreateDateTime,
		///<summary>SentDateTime. </summary>
		SentDateTime,
		///<summary>Body. </summary>
		Body,
		///<summary>Status. </summary>
		Status,
		///<summary>ErrorText. </summary>
		ErrorText,
		///<summary>AttemptCount. </summary>
		AttemptCount,
		///<summary>SmsKey. </summary>
		SmsKey,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the SmslogEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum SmslogFieldIndex
	{
		///<summary>AttemptCount. </summary>
		AttemptCount,
		///<summary>Body. </summary>
		Body,
		///<summary>CreateDateTime. </summary>
		CreateDateTime,
		///<summary>ErrorText. </summary>
		ErrorText,
		///<summary>Id. </summary>
		Id,
		///<summary>Mobile. </summary>
		Mobile,
		///<summary>SentDateTime. </summary>
		SentDateTime,
		///<summary>SmsKey. </summary>
		SmsKey,
		///<summary>Status. </summary>
		Status,
		///<summary>UserId. </summary>
		UserId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of all the typed views in the project.
	///</summary>
	public enum TypedViewType
	{
		///<summary>Account1TypedView.</summary>
		Account1TypedView,
		///<summary>AccountTransfer1TypedView.</summary>
		AccountTransfer1TypedView,
		///<summary>Asnad1TypedView.</summary>
		Asnad1TypedView,
		///<summary>Asset1TypedView.</summary>
		Asset1TypedView,
		///<summary>AssetHistory1TypedView.</summary>
		AssetHistory1TypedView,
		///<summary>AssetSerial1TypedView.</summary>
		AssetSerial1TypedView,
		///<summary>AssetType1TypedView.</summary>
		AssetType1TypedView,
		///<summary>Call1TypedView.</summary>
		Call1TypedView,
		///<summary>CheckBook1TypedView.</summary>
		CheckBook1TypedView,
		///<summary>CoefficientStage1TypedView.</summary>
		CoefficientStage1TypedView,
		///<summary>Contract1TypedView.</summary>
		Contract1TypedView,
		///<summary>ContractPeriodicService1TypedView.</summary>
		ContractPeriodicService1TypedView,
		///<summary>ContractType1TypedView.</summary>
		ContractType1TypedView,
		///<summary>Cost1TypedView.</summary>
		Cost1TypedView,
		///<summary>CostKind1TypedView.</summary>
		CostKind1TypedView,
		///<summary>CostPriceRange1TypedView.</summary>
		CostPriceRange1TypedView,
		///<summary>CostType1TypedView.</summary>
		CostType1TypedView,
		///<summary>CreditLock1TypedView.</summary>
		CreditLock1TypedView,
		///<summary>Discount1TypedView.</summary>
		Discount1TypedView,
		///<summary>Due1TypedView.</summary>
		Due1TypedView,
		///<summary>DuesKind1TypedView.</summary>
		DuesKind1TypedView,
		///<summary>DuesPenaltyProfileStatu1TypedView.</summary>
		DuesPenaltyProfileStatu1TypedView,
		///<summary>DuesType1TypedView.</summary>
		DuesType1TypedView,
		///<summary>EncouragementProfile1TypedView.</summary>
		EncouragementProfile1TypedView,
		///<summary>EncouragementProfileForDuesTypeAndKindInGroup1TypedView.</summary>
		EncouragementProfileForDuesTypeAndKindInGroup1TypedView,
		///<summary>ExpensePaymentHistory1TypedView.</summary>
		ExpensePaymentHistory1TypedView,
		///<summary>ExpenseTypeDivisionMethod1TypedView.</summary>
		ExpenseTypeDivisionMethod1TypedView,
		///<summary>ExpenseTypeUnit1TypedView.</summary>
		ExpenseTypeUnit1TypedView,
		///<summary>ExpenseUnitPortionBasedOnParameter1TypedView.</summary>
		ExpenseUnitPortionBasedOnParameter1TypedView,
		///<summary>ExpenseUnitUsageHistory1TypedView.</summary>
		ExpenseUnitUsageHistory1TypedView,
		///<summary>ExtraTransaction1TypedView.</summary>
		ExtraTransaction1TypedView,
		///<summary>GrantedLoan1TypedView.</summary>
		GrantedLoan1TypedView,
		///<summary>Group1TypedView.</summary>
		Group1TypedView,
		///<summary>GuaranteeCheque1TypedView.</summary>
		GuaranteeCheque1TypedView,
		///<summary>IncomeType1TypedView.</summary>
		IncomeType1TypedView,
		///<summary>IssuedCheque1TypedView.</summary>
		IssuedCheque1TypedView,
		///<summary>Log1TypedView.</summary>
		Log1TypedView,
		///<summary>MessageTemplate1TypedView.</summary>
		MessageTemplate1TypedView,
		///<summary>MessageType1TypedView.</summary>
		MessageType1TypedView,
		///<summary>MonthlyChargeFormula1TypedView.</summary>
		MonthlyChargeFormula1TypedView,
		///<summary>MonthlyChargeFormulaUnitAsset1TypedView.</summary>
		MonthlyChargeFormulaUnitAsset1TypedView,
		///<summary>Note1TypedView.</summary>
		Note1TypedView,
		///<summary>PenaltyDue1TypedView.</summary>
		PenaltyDue1TypedView,
		///<summary>PenaltyProfile1TypedView.</summary>
		PenaltyProfile1TypedView,
		///<summary>PenaltyProfileForDuesTypeAndKindInGroup1TypedView.</summary>
		PenaltyProfileForDuesTypeAndKindInGroup1TypedView,
		///<summary>PenaltyRecordingTimeType1TypedView.</summary>
		PenaltyRecordingTimeType1TypedView,
		///<summary>Person1TypedView.</summary>
		Person1TypedView,
		///<summary>PersonAsset1TypedView.</summary>
		PersonAsset1TypedView,
		///<summary>PersonAssetType1TypedView.</summary>
		PersonAssetType1TypedView,
		///<summary>PersonRole1TypedView.</summary>
		PersonRole1TypedView,
		///<summary>PersonUnit1TypedView.</summary>
		PersonUnit1TypedView,
		///<summary>PrePayment1TypedView.</summary>
		PrePayment1TypedView,
		///<summary>Project1TypedView.</summary>
		Project1TypedView,
		///<summary>ReceivedCheque1TypedView.</summary>
		ReceivedCheque1TypedView,
		///<summary>ReceivedLoan1TypedView.</summary>
		ReceivedLoan1TypedView,
		///<summary>RecMoney1TypedView.</summary>
		RecMoney1TypedView,
		///<summary>RecMoneyDetail1TypedView.</summary>
		RecMoneyDetail1TypedView,
		///<summary>RecurringCost1TypedView.</summary>
		RecurringCost1TypedView,
		///<summary>RecurringDue1TypedView.</summary>
		RecurringDue1TypedView,
		///<summary>ResidenceRecord1TypedView.</summary>
		ResidenceRecord1TypedView,
		///<summary>ResidenceStatu1TypedView.</summary>
		ResidenceStatu1TypedView,
		///<summary>Role1TypedView.</summary>
		Role1TypedView,
		///<summary>RoleSectionAccess1TypedView.</summary>
		RoleSectionAccess1TypedView,
		///<summary>Section1TypedView.</summary>
		Section1TypedView,
		///<summary>Setting1TypedView.</summary>
		Setting1TypedView,
		///<summary>Smslog1TypedView.</summary>
		Smslog1TypedView,
		///<summary>Unit1TypedView.</summary>
		Unit1TypedView,
		///<summary>UnitAsset1TypedView.</summary>
		UnitAsset1TypedView,
		///<summary>UnitAssetChargeDetail1TypedView.</summary>
		UnitAssetChargeDetail1TypedView,
		///<summary>UnitAssetType1TypedView.</summary>
		UnitAssetType1TypedView,
		///<summary>VirtualAccount1TypedView.</summary>
		VirtualAccount1TypedView,
		///<summary>VirtualAccountForCostTypeAndKind1TypedView.</summary>
		VirtualAccountForCostTypeAndKind1TypedView,
		///<summary>VirtualAccountForDuesTypeAndKind1TypedView.</summary>
		VirtualAccountForDuesTypeAndKind1TypedView,
	}

	///<summary>
	///Enum definition of the fields for the Unit1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum Unit1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>UnitName. </summary>
		UnitName,
		///<summary>Metraj. </summary>
		Metraj,
		///<summary>IsEmpty. </summary>
		IsEmpty,
		///<summary>NoCharge. </summary>
		NoCharge,
		///<summary>Stage. </summary>
		Stage,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>RoomCount. </summary>
		RoomCount,
		///<summary>GeoPlace. </summary>
		GeoPlace,
		///<summary>PostalCode. </summary>
		PostalCode,
		///<summary>Description. </summary>
		Description,
		///<summary>SerialofWaterCounter. </summary>
		SerialofWaterCounter,
		///<summary>SerialofGasCounter. </summary>
		SerialofGasCounter,
		///<summary>SerialofElectricCounter. </summary>
		SerialofElectricCounter,
		///<summary>Tel. </summary>
		Tel,
		///<summary>DefaultChargeAmount. </summary>
		DefaultChargeAmount,
		///<summary>UnitCode. </summary>
		UnitCode,
		///<summary>OwnerPaymentCode. </summary>
		OwnerPaymentCode,
		///<summary>TenantPaymentCode. </summary>
		TenantPaymentCode,
		///<summary>GasBillingId. </summary>
		GasBillingId,
		///<summary>WaterBillingId. </summary>
		WaterBillingId,
		///<summary>ElectricityBillingId. </summary>
		ElectricityBillingId,
		///<summary>PhoneBillingId. </summary>
		PhoneBillingId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAsset1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAsset1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>AssetTypeId. </summary>
		AssetTypeId,
		///<summary>UnitId_. </summary>
		UnitId_,
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>Number. </summary>
		Number,
		///<summary>Comment. </summary>
		Comment,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>Amount. </summary>
		Amount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAssetChargeDetail1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAssetChargeDetail1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>UnitAssetTypeId. </summary>
		UnitAssetTypeId,
		///<summary>UnitAmount. </summary>
		UnitAmount,
		///<summary>Count. </summary>
		Count,
		///<summary>TotalAmount. </summary>
		TotalAmount,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>DaysNumber. </summary>
		DaysNumber,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>ChargeDate. </summary>
		ChargeDate,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAssetChargeDetailEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAssetChargeDetailFieldIndex
	{
		///<summary>ChargeDate. </summary>
		ChargeDate,
		///<summary>Count. </summary>
		Count,
		///<summary>DaysNumber. </summary>
		DaysNumber,
		///<summary>DuesId. </summary>
		DuesId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>TotalAmount. </summary>
		TotalAmount,
		///<summary>UnitAmount. </summary>
		UnitAmount,
		///<summary>UnitAssetTypeId. </summary>
		UnitAssetTypeId,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAssetEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAssetFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>AssetTypeId. </summary>
		AssetTypeId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>GroupId_. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Number. </summary>
		Number,
		///<summary>UnitId_. </summary>
		UnitId_,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAssetType1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAssetType1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Name. </summary>
		Name,
		///<summary>Comment. </summary>
		Comment,
		///<summary>Unit. </summary>
		Unit,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitAssetTypeEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitAssetTypeFieldIndex
	{
		///<summary>Comment. </summary>
		Comment,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Name. </summary>
		Name,
		///<summary>Unit. </summary>
		Unit,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the UnitEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum UnitFieldIndex
	{
		///<summary>DefaultChargeAmount. </summary>
		DefaultChargeAmount,
		///<summary>Description. </summary>
		Description,
		///<summary>ElectricityBillingId. </summary>
		ElectricityBillingId,
		///<summary>GasBillingId. </summary>
		GasBillingId,
		///<summary>GeoPlace. </summary>
		GeoPlace,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>IsEmpty. </summary>
		IsEmpty,
		///<summary>Metraj. </summary>
		Metraj,
		///<summary>NoCharge. </summary>
		NoCharge,
		///<summary>OwnerPaymentCode. </summary>
		OwnerPaymentCode,
		///<summary>PhoneBillingId. </summary>
		PhoneBillingId,
		///<summary>PostalCode. </summary>
		PostalCode,
		///<summary>RoomCount. </summary>
		RoomCount,
		///<summary>SerialofElectricCounter. </summary>
		SerialofElectricCounter,
		///<summary>SerialofGasCounter. </summary>
		SerialofGasCounter,
		///<summary>SerialofWaterCounter. </summary>
		SerialofWaterCounter,
		///<summary>Stage. </summary>
		Stage,
		///<summary>Tel. </summary>
		Tel,
		///<summary>TenantPaymentCode. </summary>
		TenantPaymentCode,
		///<summary>UnitCode. </summary>
		UnitCode,
		///<summary>UnitName. </summary>
		UnitName,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>WaterBillingId. </summary>
		WaterBillingId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccount1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccount1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		///<summary>Description. </summary>
		Description,
		///<summary>Active. </summary>
		Active,
		///<summary>InitialAmount. </summary>
		InitialAmount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccountEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccountFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>InitialAmount. </summary>
		InitialAmount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Title. </summary>
		Title,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccountForCostTypeAndKind1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccountForCostTypeAndKind1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Active. </summary>
		Active,
		///<summary>VirtualAccountId. </summary>
		VirtualAccountId,
		///<summary>CostTypeId. </summary>
		CostTypeId,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccountForCostTypeAndKindEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccountForCostTypeAndKindFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>CostKindId. </summary>
		CostKindId,
		///<summary>CostTypeId. </summary>
		CostTypeId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>VirtualAccountId. </summary>
		VirtualAccountId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccountForDuesTypeAndKind1Entity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccountForDuesTypeAndKind1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Active. </summary>
		Active,
		///<summary>VirtualAccountId. </summary>
		VirtualAccountId,
		///<summary>DuesTypeId. </summary>
		DuesTypeId,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}

	///<summary>
	///Enum definition of the fields for the VirtualAccountForDuesTypeAndKindEntity. Used by the EntityField.FieldIndex enum
	///</summary>
	public enum VirtualAccountForDuesTypeAndKindFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>DuesKindId. </summary>
		DuesKindId,
		///<summary>DuesTypeId. </summary>
		DuesTypeId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>VirtualAccountId. </summary>
		VirtualAccountId,
		/// <summary>This last item indicates the number of actually existing fields in this enum. </summary>
		AmountOfFields,
	}
}
