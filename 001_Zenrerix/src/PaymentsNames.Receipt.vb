Imports DevExpress.XtraEditors.Controls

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

    Private Const RegedirPath As String = "Software\Zenrerix"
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
    Private Const grpDues_forTenant As String = "مستاجر"
    Private Const grpDues_forOwner As String = "مالک"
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
