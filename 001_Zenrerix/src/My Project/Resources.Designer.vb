'------------------------------------------------------------------------------
' My.Resources: the program's resource strings (Resources.resx beside this file).
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Zenrerix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _OperationWithError() As String
            Get
                Return ResourceManager.GetString("_OperationWithError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAccounts() As String
            Get
                Return ResourceManager.GetString("AllAccounts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllPeople() As String
            Get
                Return ResourceManager.GetString("AllPeople", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AreyousureMerge() As String
            Get
                Return ResourceManager.GetString("AreyousureMerge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BdDsMsgTitle() As String
            Get
                Return ResourceManager.GetString("BdDsMsgTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property btnDeleteConfirmation_Text() As String
            Get
                Return ResourceManager.GetString("btnDeleteConfirmation_Text", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotBeDeleted() As String
            Get
                Return ResourceManager.GetString("CannotBeDeleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property cError() As String
            Get
                Return ResourceManager.GetString("cError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ChooseaCategory() As String
            Get
                Return ResourceManager.GetString("ChooseaCategory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CONFIRMATION_TITLE() As String
            Get
                Return ResourceManager.GetString("CONFIRMATION_TITLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property confirmTitle() As String
            Get
                Return ResourceManager.GetString("confirmTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostKind() As String
            Get
                Return ResourceManager.GetString("CostKind", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaultValueDynamic() As String
            Get
                Return ResourceManager.GetString("DefaultValueDynamic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteCaption() As String
            Get
                Return ResourceManager.GetString("DeleteCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property deletedSuccessfully() As String
            Get
                Return ResourceManager.GetString("deletedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property devide_Cost_devided() As String
            Get
                Return ResourceManager.GetString("devide_Cost_devided", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property disallowedChangeFiche() As String
            Get
                Return ResourceManager.GetString("disallowedChangeFiche", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionCalcMethod() As String
            Get
                Return ResourceManager.GetString("DivisionCalcMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionComboIndex_Value0() As String
            Get
                Return ResourceManager.GetString("DivisionComboIndex_Value0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionMethd_Value0() As String
            Get
                Return ResourceManager.GetString("DivisionMethd_Value0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionMethd_Value1() As String
            Get
                Return ResourceManager.GetString("DivisionMethd_Value1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionRoundEnabled() As String
            Get
                Return ResourceManager.GetString("DivisionRoundEnabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionRoundValue() As String
            Get
                Return ResourceManager.GetString("DivisionRoundValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionSMSEnabled() As String
            Get
                Return ResourceManager.GetString("DivisionSMSEnabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionTitleType() As String
            Get
                Return ResourceManager.GetString("DivisionTitleType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionTitleType_Value0() As String
            Get
                Return ResourceManager.GetString("DivisionTitleType_Value0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionTitleType_Value1() As String
            Get
                Return ResourceManager.GetString("DivisionTitleType_Value1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DivisionTitleType_Value2() As String
            Get
                Return ResourceManager.GetString("DivisionTitleType_Value2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoyousureToDelet() As String
            Get
                Return ResourceManager.GetString("DoyousureToDelet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoyYouWantSomeConfirm() As String
            Get
                Return ResourceManager.GetString("DoyYouWantSomeConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuePropertyAdditionalTitle_DurationFormat() As String
            Get
                Return ResourceManager.GetString("DuePropertyAdditionalTitle_DurationFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuePropertyAdditionalTitle_StartToFinishDateFormat() As String
            Get
                Return ResourceManager.GetString("DuePropertyAdditionalTitle_StartToFinishDateFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property duplicateCancel() As String
            Get
                Return ResourceManager.GetString("duplicateCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTitle() As String
            Get
                Return ResourceManager.GetString("EnterTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err() As String
            Get
                Return ResourceManager.GetString("Err", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property [Error]() As String
            Get
                Return ResourceManager.GetString("Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Error_() As String
            Get
                Return ResourceManager.GetString("Error_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERROR_EX() As String
            Get
                Return ResourceManager.GetString("ERROR_EX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERROR_TITLE() As String
            Get
                Return ResourceManager.GetString("ERROR_TITLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorInSavingRecord() As String
            Get
                Return ResourceManager.GetString("ErrorInSavingRecord", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorLoadForm() As String
            Get
                Return ResourceManager.GetString("ErrorLoadForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorMessageBoxCaption() As String
            Get
                Return ResourceManager.GetString("ErrorMessageBoxCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorMessageFormat() As String
            Get
                Return ResourceManager.GetString("ErrorMessageFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorMessageHelperText() As String
            Get
                Return ResourceManager.GetString("ErrorMessageHelperText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorTitle() As String
            Get
                Return ResourceManager.GetString("ErrorTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExternalForm() As String
            Get
                Return ResourceManager.GetString("ExternalForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMessage() As String
            Get
                Return ResourceManager.GetString("frmMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property general_caption_Error() As String
            Get
                Return ResourceManager.GetString("general_caption_Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridLoaded() As String
            Get
                Return ResourceManager.GetString("GridLoaded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IsMaximized() As String
            Get
                Return ResourceManager.GetString("IsMaximized", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ItsSystemic() As String
            Get
                Return ResourceManager.GetString("ItsSystemic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ItsSystemicExplain() As String
            Get
                Return ResourceManager.GetString("ItsSystemicExplain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LastWindowsSize() As String
            Get
                Return ResourceManager.GetString("LastWindowsSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadFormError() As String
            Get
                Return ResourceManager.GetString("LoadFormError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MainRegistryKey() As String
            Get
                Return ResourceManager.GetString("MainRegistryKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property maximized() As String
            Get
                Return ResourceManager.GetString("maximized", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MessageCaption_Error() As String
            Get
                Return ResourceManager.GetString("MessageCaption_Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mngPeopleError_AddPerson() As String
            Get
                Return ResourceManager.GetString("mngPeopleError_AddPerson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_cost_amount() As String
            Get
                Return ResourceManager.GetString("MSG_cost_amount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_cost_ExpenseType() As String
            Get
                Return ResourceManager.GetString("MSG_cost_ExpenseType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_cost_FromDate() As String
            Get
                Return ResourceManager.GetString("MSG_cost_FromDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_cost_group() As String
            Get
                Return ResourceManager.GetString("MSG_cost_group", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_cost_ToDate() As String
            Get
                Return ResourceManager.GetString("MSG_cost_ToDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg_info_CantDiscountNoPayments() As String
            Get
                Return ResourceManager.GetString("msg_info_CantDiscountNoPayments", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_saving() As String
            Get
                Return ResourceManager.GetString("MSG_saving", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MSG_saving_changes() As String
            Get
                Return ResourceManager.GetString("MSG_saving_changes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Warning_CantPaySystematic() As String
            Get
                Return ResourceManager.GetString("Msg_Warning_CantPaySystematic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_Warning_PrePaymentCostPayed() As String
            Get
                Return ResourceManager.GetString("Msg_Warning_PrePaymentCostPayed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgAskFromUser() As String
            Get
                Return ResourceManager.GetString("msgAskFromUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgAskInsertPrePayment() As String
            Get
                Return ResourceManager.GetString("msgAskInsertPrePayment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgChequeAmountMaxError() As String
            Get
                Return ResourceManager.GetString("msgChequeAmountMaxError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgChequeBudgetMaxError() As String
            Get
                Return ResourceManager.GetString("msgChequeBudgetMaxError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgControlNotes_PrePayment() As String
            Get
                Return ResourceManager.GetString("msgControlNotes_PrePayment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCostIsFullyPayed() As String
            Get
                Return ResourceManager.GetString("msgCostIsFullyPayed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCostRemainAmountIsZero() As String
            Get
                Return ResourceManager.GetString("msgCostRemainAmountIsZero", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCustomError() As String
            Get
                Return ResourceManager.GetString("msgCustomError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgDeleteSuccessfull() As String
            Get
                Return ResourceManager.GetString("msgDeleteSuccessfull", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgDoingPls() As String
            Get
                Return ResourceManager.GetString("msgDoingPls", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgInsertSuccessfull() As String
            Get
                Return ResourceManager.GetString("msgInsertSuccessfull", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLedgerIsLocked() As String
            Get
                Return ResourceManager.GetString("msgLedgerIsLocked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLoadingDataError() As String
            Get
                Return ResourceManager.GetString("msgLoadingDataError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLoadingDataError_caption() As String
            Get
                Return ResourceManager.GetString("msgLoadingDataError_caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNotesFromProgramm() As String
            Get
                Return ResourceManager.GetString("msgNotesFromProgramm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgOperationFailed() As String
            Get
                Return ResourceManager.GetString("msgOperationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MsgPattern() As String
            Get
                Return ResourceManager.GetString("MsgPattern", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgSelectdePrePaymentHasNoRemainAmount() As String
            Get
                Return ResourceManager.GetString("msgSelectdePrePaymentHasNoRemainAmount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgSelectedPrePaymnetHasNoneRemainAmount() As String
            Get
                Return ResourceManager.GetString("msgSelectedPrePaymnetHasNoneRemainAmount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgSomethingHappendDuringDoing() As String
            Get
                Return ResourceManager.GetString("msgSomethingHappendDuringDoing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MustNotBeEmpty() As String
            Get
                Return ResourceManager.GetString("MustNotBeEmpty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property notific_caption_Attention() As String
            Get
                Return ResourceManager.GetString("notific_caption_Attention", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property operationNotSuccessful() As String
            Get
                Return ResourceManager.GetString("operationNotSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptAutopayDividedCostDues_Condition_Name() As String
            Get
                Return ResourceManager.GetString("OptAutopayDividedCostDues_Condition_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptAutopayDividedCostDues_Condition_Values1() As String
            Get
                Return ResourceManager.GetString("OptAutopayDividedCostDues_Condition_Values1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptAutopayDividedCostDues_Condition_Values2() As String
            Get
                Return ResourceManager.GetString("OptAutopayDividedCostDues_Condition_Values2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptAutopaySMSDividedCostDues_Name() As String
            Get
                Return ResourceManager.GetString("OptAutopaySMSDividedCostDues_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptBankIcerCounting() As String
            Get
                Return ResourceManager.GetString("OptBankIcerCounting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optDaramadHazinehInputPeriod_Month() As String
            Get
                Return ResourceManager.GetString("optDaramadHazinehInputPeriod_Month", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptDynamic() As String
            Get
                Return ResourceManager.GetString("OptDynamic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_AutoPaidCaption() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_AutoPaidCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_AutoPaidDueInfoFormat1() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_AutoPaidDueInfoFormat1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_AutoPaidDueInfoFormat2() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_AutoPaidDueInfoFormat2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_CalcBasisForThoseInResidence() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_CalcBasisForThoseInResidence", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_CalcWait() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_CalcWait", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_ConfirmDuesDevision() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_ConfirmDuesDevision", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_ConfirmDuesDevision_Caption() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_ConfirmDuesDevision_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_devisionnotsuccsess() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_devisionnotsuccsess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_LimitMessage() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_LimitMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_LimitMessage_Caption() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_LimitMessage_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_NoDueKindSelected() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_NoDueKindSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property optHazinehDevideByParameter_postdivision() As String
            Get
                Return ResourceManager.GetString("optHazinehDevideByParameter_postdivision", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptSendSMSDividedCostDues_Name() As String
            Get
                Return ResourceManager.GetString("OptSendSMSDividedCostDues_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptStatic() As String
            Get
                Return ResourceManager.GetString("OptStatic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Page_Error_() As String
            Get
                Return ResourceManager.GetString("Page_Error_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property paymentInPeridIsRegistered() As String
            Get
                Return ResourceManager.GetString("paymentInPeridIsRegistered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property receiptCancel__calculateBeforeTransaction() As String
            Get
                Return ResourceManager.GetString("receiptCancel__calculateBeforeTransaction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property receiptCancelConfirm() As String
            Get
                Return ResourceManager.GetString("receiptCancelConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property receiptUsedInExpensePaymentConfirm() As String
            Get
                Return ResourceManager.GetString("receiptUsedInExpensePaymentConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property receiptWithChequeDeleteConfirm() As String
            Get
                Return ResourceManager.GetString("receiptWithChequeDeleteConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RecordSavingError() As String
            Get
                Return ResourceManager.GetString("RecordSavingError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegKey_optHazinehDevideByParameter_Save() As String
            Get
                Return ResourceManager.GetString("RegKey_optHazinehDevideByParameter_Save", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegKey_optHazinehDevideByParameter_Save_Maximize() As String
            Get
                Return ResourceManager.GetString("RegKey_optHazinehDevideByParameter_Save_Maximize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegKey_optHazinehDevideByParameter_Save_Width_Height_Format() As String
            Get
                Return ResourceManager.GetString("RegKey_optHazinehDevideByParameter_Save_Width_Height_Format", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegKeyFileName() As String
            Get
                Return ResourceManager.GetString("RegKeyFileName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegKeySizeFormatString() As String
            Get
                Return ResourceManager.GetString("RegKeySizeFormatString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegPath() As String
            Get
                Return ResourceManager.GetString("RegPath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegPathSizes() As String
            Get
                Return ResourceManager.GetString("RegPathSizes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReportDevidationTemplate1() As String
            Get
                Return ResourceManager.GetString("ReportDevidationTemplate1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RetriveData() As String
            Get
                Return ResourceManager.GetString("RetriveData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowNotSelected() As String
            Get
                Return ResourceManager.GetString("RowNotSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rptPersianDateRange() As String
            Get
                Return ResourceManager.GetString("rptPersianDateRange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property selectdMoreThan1() As String
            Get
                Return ResourceManager.GetString("selectdMoreThan1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SettingsName_DuesDivisionMethodIdFor() As String
            Get
                Return ResourceManager.GetString("SettingsName_DuesDivisionMethodIdFor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SettingsName_DuesDivisionResidenceMethodIdFor() As String
            Get
                Return ResourceManager.GetString("SettingsName_DuesDivisionResidenceMethodIdFor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SettingsName_DuesResidenceTypeFor() As String
            Get
                Return ResourceManager.GetString("SettingsName_DuesResidenceTypeFor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sgesList() As String
            Get
                Return ResourceManager.GetString("sgesList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sgesListDefault() As String
            Get
                Return ResourceManager.GetString("sgesListDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAutoFilterRow() As String
            Get
                Return ResourceManager.GetString("ShowAutoFilterRow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property singleRowMustBeSelected() As String
            Get
                Return ResourceManager.GetString("singleRowMustBeSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeInRegistery() As String
            Get
                Return ResourceManager.GetString("SizeInRegistery", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SotoonSaveInformha() As String
            Get
                Return ResourceManager.GetString("SotoonSaveInformha", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrCommaInText() As String
            Get
                Return ResourceManager.GetString("StrCommaInText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrError() As String
            Get
                Return ResourceManager.GetString("StrError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrFromDate() As String
            Get
                Return ResourceManager.GetString("StrFromDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrFullOwnerList() As String
            Get
                Return ResourceManager.GetString("StrFullOwnerList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrFullTenantList() As String
            Get
                Return ResourceManager.GetString("StrFullTenantList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrFullUnitsList() As String
            Get
                Return ResourceManager.GetString("StrFullUnitsList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrMaximized() As String
            Get
                Return ResourceManager.GetString("StrMaximized", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrMessageWithSystemDescription() As String
            Get
                Return ResourceManager.GetString("StrMessageWithSystemDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrOperation() As String
            Get
                Return ResourceManager.GetString("StrOperation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrPersianDBDateSeperator() As String
            Get
                Return ResourceManager.GetString("StrPersianDBDateSeperator", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrPositionSize() As String
            Get
                Return ResourceManager.GetString("StrPositionSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrSubKey() As String
            Get
                Return ResourceManager.GetString("StrSubKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StrToDate() As String
            Get
                Return ResourceManager.GetString("StrToDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SuccesFullyDone() As String
            Get
                Return ResourceManager.GetString("SuccesFullyDone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SuccessfulMessageBoxCaption() As String
            Get
                Return ResourceManager.GetString("SuccessfulMessageBoxCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property taxVarizBankiKey_Maximized() As String
            Get
                Return ResourceManager.GetString("taxVarizBankiKey_Maximized", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property toChequeDate() As String
            Get
                Return ResourceManager.GetString("toChequeDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property txtRefNoEditValueErr_Text() As String
            Get
                Return ResourceManager.GetString("txtRefNoEditValueErr_Text", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaitFormText() As String
            Get
                Return ResourceManager.GetString("WaitFormText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Warning() As String
            Get
                Return ResourceManager.GetString("Warning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WARNING_TITLE() As String
            Get
                Return ResourceManager.GetString("WARNING_TITLE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WinformsCaptionError() As String
            Get
                Return ResourceManager.GetString("WinformsCaptionError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property

        Friend NotInheritable Class Caption
            Friend Shared ReadOnly Property str077_unselected() As String
                Get
                    Return ResourceManager.GetString("Caption.str077_unselected", resourceCulture)
                End Get
            End Property
            Friend Shared ReadOnly Property str214_EmptyTag() As String
                Get
                    Return ResourceManager.GetString("Caption.str214_EmptyTag", resourceCulture)
                End Get
            End Property
        End Class

        Friend NotInheritable Class DbColumns
            Friend NotInheritable Class Group
                Friend Shared ReadOnly Property GroupName() As String
                    Get
                        Return ResourceManager.GetString("DbColumns.Group.GroupName", resourceCulture)
                    End Get
                End Property
            End Class
            Friend NotInheritable Class Unit
                Friend Shared ReadOnly Property IsEmpty() As String
                    Get
                        Return ResourceManager.GetString("DbColumns.Unit.IsEmpty", resourceCulture)
                    End Get
                End Property
                Friend Shared ReadOnly Property UnitName() As String
                    Get
                        Return ResourceManager.GetString("DbColumns.Unit.UnitName", resourceCulture)
                    End Get
                End Property
            End Class
        End Class

        Friend NotInheritable Class Messages
            Friend Shared ReadOnly Property ErrorInMode() As String
                Get
                    Return ResourceManager.GetString("Messages.ErrorInMode", resourceCulture)
                End Get
            End Property
            Friend Shared ReadOnly Property HasConflictInActiveDuesWithOtherPenaltyProfile() As String
                Get
                    Return ResourceManager.GetString("Messages.HasConflictInActiveDuesWithOtherPenaltyProfile", resourceCulture)
                End Get
            End Property
        End Class

        Friend NotInheritable Class Titles
            Friend Shared ReadOnly Property Confirm() As String
                Get
                    Return ResourceManager.GetString("Titles.Confirm", resourceCulture)
                End Get
            End Property
            Friend Shared ReadOnly Property Load() As String
                Get
                    Return ResourceManager.GetString("Titles.Load", resourceCulture)
                End Get
            End Property
            Friend Shared ReadOnly Property LoadingError() As String
                Get
                    Return ResourceManager.GetString("Titles.LoadingError", resourceCulture)
                End Get
            End Property
        End Class
    End Module
End Namespace
