Imports DevExpress.XtraEditors.Controls

' The names the payment forms (a receipt, the receipts history, a payment's edit and details, the
' refund, the credit transfer and locks, the prepayments and the repair of settlements) use under
' their own holders and that none of them declares: their texts, setting keys and the parts of the
' forms they call. The error box (its format, what failed and its caption) is the program's own,
' A.i.hh(1811), A.i.hh(1922) and A.i.hh(1927), under each file's names for it.

''' <summary>
''' The receipt's edit asks for the account only where the settings make the account a must
''' (A.i.hh(93055), as the receipt form reads it): that is level "2".
''' </summary>
Partial Friend NotInheritable Class mSession
    Public Shared Function SelectedBranchDBLevel() As String
        Return If(A.l.SettingValue(A.i.hh(93055), "") = A.i.hh(14471), "2", "1")
    End Function
End Class

''' <summary>
''' The prepayments' keys: a reference number is a must where the receipt form asks for one
''' (A.i.hh(55841)), and the wage is taken where a wage is set up (A.i.hh(32411), as the refund
''' form reads it).
''' </summary>
Partial Friend NotInheritable Class General
    Public Shared ReadOnly CKeyShowFinalTax As String = A.i.hh(55841)
    Public Shared ReadOnly CKeyShowKarmozd As String = A.i.hh(32411)
End Class

Friend NotInheritable Class zenrerix_Resources
    Public Shared ReadOnly Utility_ErrorMessageFormat As String = A.i.hh(1811)
    Public Shared ReadOnly Utility_ErrorText As String = A.i.hh(1922)
    Public Shared ReadOnly Utility_ErrorCaption As String = A.i.hh(1927)
End Class

Partial Friend NotInheritable Class ClassData
    Public Shared ReadOnly rsCaption As String = A.i.hh(1927)
    Public Const rsCaptionTahvil As String = "تصحیح"
End Class

''' <summary>
''' The kinds of item a payment's or a contract's details are shown for: the names the receipts
''' history and the contracts list pass.
''' </summary>
Partial Class optGeneralMoreInfo
    Private ReadOnly strEntityContracts As String = A.i.hh(35903)
    Private ReadOnly strEntityPayments As String = trans.mkv
    Private ReadOnly strMsgErrorAndDescription As String = A.i.hh(1811)
    Private ReadOnly strError As String = A.i.hh(1922)
End Class

Partial Class optPaymentsCorrection
    Private ReadOnly ersError As String = A.i.hh(1922)
    Private ReadOnly ErorrCaption As String = A.i.hh(1927)
    Private ReadOnly ersLoadingErrorCaption As String = A.i.hh(1927)
End Class

''' <summary>
''' The receipts history checks whether the role logged in may cancel entries of received money.
''' </summary>
Friend NotInheritable Class ModuleName
    Public Shared ReadOnly Property ReceivedMoneys As Integer
        Get
            Return A.k.UserRole
        End Get
    End Property
End Class

''' <summary>
''' The messages by which a refused cancel of a payment is told apart.
''' </summary>
Friend NotInheritable Class ErrorMessage
    Public Const payment_in_this_period_is_registered As String = "در این دوره پرداخت ثبت شده است"
    Public Const date_of_cancel_is_before_last_data_of_calculate_cancel_entry_impossible As String = "تاریخ ابطال پیش از آخرین محاسبه است؛ ابطال ممکن نیست"
End Class

Partial Friend NotInheritable Class rsm
    Public Shared ReadOnly lbvString1 As String = A.i.hh(1811)
    Public Shared ReadOnly lbvString3 As String = A.i.hh(1922)
    Public Shared ReadOnly lbvString5 As String = A.i.hh(1927)
End Class

''' <summary>
''' The receipt form's texts are kept as they are shown.
''' </summary>
Partial Friend NotInheritable Class CommonFunctions
    Public Shared Function ExtractRes(ByVal text As String) As String
        Return text
    End Function
End Class

''' <summary>
''' The receipt form's own parts: its switches' setting keys, texts, window keys and the steps its
''' pieces call under their own names.
''' </summary>
Partial Class optDaryafteVajh
    Private canDeleteDues As Boolean
    Private canUpdateDues As Boolean
    Private penaltyKind As Byte

    Private Const kSettingName_AutoCalcTedadiVojuhPardakhti As String = "AutoCalcTedadiVojuhPardakhti"
    Private Const kSettingName_PrintResidAfterPayment As String = "PrintResidAfterPayment"
    Private Const kSettingName_ShowOwnerDuesForTenant As String = "ShowOwnerDuesForTenant"
    Private Const kSettingName_ShowTenantDuesForOwner As String = "ShowTenantDuesForOwner"
    Private Const kSettingName_SendSMSAfterPayment As String = "SendSMSAfterPayment"
    Private Const kSettingName_ShowJustUnitPeople As String = "ShowJustUnitPeople"

    Private Const RegedirPath As String = Config.RootSubKey
    Private Const RegfmDuesDimFilePos As String = "optDuesFromReceipt"
    Private Const RegfmTafShmDimFilePos As String = "rptSavabeghDaryaftFromReceipt"
    Private Const SepKavesh As String = "*"

    ' The captions the amount's dues-type button steps through, and the dues group's title parts.
    Private ReadOnly btnNext As New EditorButton With {.Caption = "ریز محاسبات"}
    Private ReadOnly btnDueOfPersonForAccount As New EditorButton With {.Caption = "سهم مستاجر"}
    Private ReadOnly btnDueOfAccountForPerson As New EditorButton With {.Caption = "سهم مالک"}
    Private ReadOnly btnForHesab As New EditorButton With {.Caption = "ویژه واحد"}
    Private ReadOnly btnForGasResidents As New EditorButton With {.Caption = "ساکنین"}
    Private Const grpDues_None As String = "عوارض"
    Private Const grpDues_forTenant As String = StringList.Tenant
    Private Const grpDues_forOwner As String = StringList.Owner
    Private Const grpDues_General As String = "عمومی"
    Private Const grpDues_All As String = "همه"

    Private NotInheritable Class SettingBank
        Public Const CalcPenaltyAuto As String = "CalcPenaltyAuto"
        Public Const AutoCalc As String = "AutoCalc"
        Public Const CanChangeDuesTypeSelection As String = "CanChangeDuesTypeSelection"
        Public Const PrintReceivedMoneyResid As String = "PrintReceivedMoneyResid"
        Public Const PrintPenaltiesAsOneRecord As String = "PrintPenaltiesAsOneRecord"
        Public Const ShowOwnerDuesForTenant As String = "ShowOwnerDuesForTenantOnReceipt"
        Public Const ShowTenantDuesForOwner As String = "ShowTenantDuesForOwnerOnReceipt"
        Public Const ShowOldResidentsDues As String = "ShowOldResidentsDues"
        Public Const SendSMS As String = "SendSMS"
        Public Const ReselectPayer As String = "ReselectPayer"
        Public Const OnlyPersonsWithUnits As String = "OnlyPersonsWithUnits"
        Public Const OnlyWriteResidents As String = "OnlyWriteResidents"
        Public Const WithHistory As String = "WithHistory"
        Public Const ShowDocumentsAfterPayment As String = "ShowDocumentsAfterPayment"
        Public Const RememberLastPayKind As String = "RememberLastPayKind"
        Public Const LastPayKind As String = "LastPayKind"
        Public Const ShowAdditionalFields As String = "ShowAdditionalFields"
        Public Const OnlyOldCredit As String = "OnlyOldCredit"
        Public Const DeletePayment As String = "DeletePayment"
        Public Const NoUnitId As String = "NoUnitId"
        Public Const CostAccountId As String = "CostAccountId"
        Public Const CostAccountIdDefault As String = "0"
    End Class

    Private NotInheritable Class ResourceTexts
        Public Const CreditForCurrentYear As String = "اعتبار سال جاری"
        Public Const PaymentHistory As String = "سوابق پرداخت"
        Public Const CreditLocked As String = "بخشی از اعتبار این شخص قفل است"
        Public Const SetPrintReceivedMoneyResidForAllRecMoExplanation As String = "چاپ رسید برای همه دریافت ها از تنظیمات این فرم روشن یا خاموش می شود"
        Public Const SetSMSsendForAllRecMoExplanation As String = "ارسال پیامک برای همه دریافت ها از تنظیمات این فرم روشن یا خاموش می شود"
        Public Const Message As String = "پیغام"
        Public Shared ReadOnly ErrorAccruedWhileDoingSomethingParameter As String = A.i.hh(1811)
        Public Const Receive As String = "دریافت وجه"
        Public Shared ReadOnly [Error] As String = A.i.hh(1927)
        Public Const Add As String = "افزودن"
        Public Const ShowAll As String = "نمایش همه"
    End Class

    ''' <summary>
    ''' The unit look-up's columns and the parts of a unit's text: its title, then its details in
    ''' parentheses.
    ''' </summary>
    Private NotInheritable Class UnitDisplayTexts
        Public Const NoUnit As String = "بدون واحد"
        Public Const TitleColumn As String = "UnitName"
        Public Const FirstDetailColumn As String = "GroupName"
        Public Const SecondDetailColumn As String = "Name"
        Public Const FirstDetailPrefix As String = " ("
        Public Const SecondDetailPrefix As String = ""
        Public Const DetailsOpen As String = " ("
        Public Const DetailsSeparator As String = "، "
        Public Const DetailsClose As String = ")"
        Public Const DisplayFormat As String = "{0}{1}"
    End Class

    Private Sub ListSync(ByVal target As Control, ByVal action As MethodInvoker)
        RunOnUIThread(target, action)
    End Sub

    Private Sub LoadPayers(ByVal reload As Boolean)
        LoadPersons(reload)
    End Sub

    ''' <summary>
    ''' The payer's dues are shown again after a setting or a due of theirs changed.
    ''' </summary>
    Private Function DesignPayerSettings() As String
        Return prFillGridDues()
    End Function

    ''' <summary>
    ''' A new choice of the dues type spreads the amount over the dues again.
    ''' </summary>
    Private Sub btn_CalcEditPayValue_button_click(ByVal sender As Object, ByVal e As EventArgs)
        SetAllDuesToEntireValue()
    End Sub

    Private Sub ClearDuesNodes()
        trlsDues.ClearNodes()
    End Sub

    Private Sub ResetPayValue()
        CalcEditMoney.EditValue = 0
    End Sub

    Private Sub ClearOldCredit()
        txtOldCredit.EditValue = ""
    End Sub

    Private Sub ClearAccountOwner()
        txtAccountOwner.EditValue = ""
    End Sub
End Class
