Imports Zenrerix.Core

' The names the cheque, loan, account transfer and extra transaction forms use under their own
' holders and that none of them declares: setting and registry keys, column names and texts. The
' error box (its format, what failed and its caption) is the program's own, A.i.hh(1811),
' A.i.hh(1922) and A.i.hh(1927), under each file's names for it.

''' <summary>
''' The transfers form's column names, setting keys and texts.
''' </summary>
Friend NotInheritable Class R
    Public Const Souce As String = "Source"
    Public Const Remind As String = "Remind"
    Public Const Id As String = "ID"
    Public Const Money As String = "Amount"
    Public Const AccountName As String = "AccountName"
    Public Const UserName As String = "UserName"
    Public Const ExpensePayId As String = "AccountTransferID = "
    Public Const Between As String = "، "
    Public Const Support As String = " - "
    Public Const Separator As String = vbCrLf
    Public Const Empty_Karmozd_onTransfer As String = "Empty_Karmozd_onTransfer"
    Public Const AccountId As String = "AccountId"
    Public Const SomeYear As String = "SomeYear"
    Public Const PayMethods As String = "PayMethods"
    Public Const PayMethodsAllowed As String = "1"
    Public Const TransferList As String = "لیست انتقال بین حساب ها"
    Public Const Information As String = "اطلاعات"
    Public Const Warning As String = "هشدار"
    Public Shared ReadOnly [Error] As String = A.i.hh(1922)
    Public Shared ReadOnly Important As String = A.i.hh(1927)
End Class

''' <summary>
''' The transfers form's messages.
''' </summary>
Friend NotInheritable Class O
    Public Shared ReadOnly ItHappend As String = A.i.hh(1811)
    Public Const LoginBeforUsing As String = "لطفا ابتدا وارد برنامه شوید"
    Public Const Invalid As String = "مقادیر وارد شده معتبر نیست"
    Public Const RefNoEmpty As String = "شماره پیگیری را وارد نمایید"
    Public Const NotAcceptable As String = "قابل قبول نیست"
    Public Const SameAccountsTransfer As String = "حساب مبدا و مقصد یکی است"
    Public Const Confirm As String = "آیا انتقال انجام شود؟"
    Public Const Confirmation As String = "تایید"
    Public Const IsReferencedinAccountTransfer1 As String = "تعداد انتقال هایی که این چک در آنها آمده است: "
    Public Const ContinueterminatingOperation As String = "آیا ادامه می دهید؟"
    Public Const ConfirmDelete As String = "آیا مایل به حذف هستید؟"
    Public Const IsReferencedinExpensePayment1 As String = "این انتقال در پرداخت هزینه ها آمده است"
    Public Const RelatedInformation As String = "اطلاعات مرتبط"
    Public Const RecordDeleted As String = "حذف انجام شد"
End Class

''' <summary>
''' The issued cheques form's registry keys and its save error box.
''' </summary>
Partial Friend NotInheritable Class Config
    Public Const RootSubKey As String = "Software\Zenrerix"
    Public Const WindowSizeKey As String = "optCheckBooksWindowSize"
    Public Const RelatedCostsWindowSizeKey As String = "optIssuedChequesRelatedCostsWindowSize"
    Public Shared ReadOnly AccessDeniedMessageTemplate As String = A.i.hh(1811)
    Public Shared ReadOnly AccessDeniedMessageTitle As String = A.i.hh(1927)

    Friend NotInheritable Class PermissionDetail
        Public Const EditIssuedCheque As String = "ویرایش چک های پرداختی"
    End Class
End Class

''' <summary>
''' The cheque books form's setting and registry keys.
''' </summary>
Friend NotInheritable Class ConfigurationBase
    Public Const RegistryPath As String = Config.RootSubKey
    Public Const WindowStateMaximized As String = "Maximized"
    Public Const TransfersViewAutoFilter As String = "TransfersViewAutoFilter"
    Public Const AccountsName As String = "AccountsName"
    Public Const DefaultAccountName As String = "Default"
    Public Shared ReadOnly ApplicationTrueState As String = A.i.hh(14471)
    Public Shared ReadOnly ApplicationFalseState As String = A.i.hh(14568)
End Class

''' <summary>
''' The cheque books form's texts.
''' </summary>
Friend NotInheritable Class Resources
    Public Shared ReadOnly LoadEntityInformationError As String = A.i.hh(1811)
    Public Const CheckBooks As String = "دسته چک ها"
    Public Shared ReadOnly ErrorTitle As String = A.i.hh(1927)
    Public Const CheckStatesErrorMessage As String = "حساب را انتخاب کنید؛ شماره پایان نباید از شماره شروع کمتر باشد"
    Public Const Warning As String = R.Warning
    Public Const ModifyResultMessage As String = "تغییرات با موفقیت اعمال شد"
    Public Const CostumersRemoeWarning As String = "از این دسته چک، چک صادر شده است و حذف نمی شود"
    Public Const Info As String = "اطلاعات"
    Public Const IssuedChecksPrintTitle As String = "چک های صادره از دسته چک "
End Class

''' <summary>
''' The costs of a transfer form's registry keys, the payment history's column names and the
''' print heading.
''' </summary>
Partial Friend NotInheritable Class DB
    Public Const RegistryPath As String = Config.RootSubKey
    Public Const FormSizeAsMaximize As String = "Maximized"
    Public Const FormSizeFormat As String = "{0},{1}"
    Public Const ReportFooterFooterTableName As String = "{0} شماره {1} تاریخ {2} مبلغ {3} {4}{5}" & vbCrLf & "{6} از حساب {7} به حساب {8}{9}"

    Friend NotInheritable Class FinanceTransactionsMasterFields
        Public Const MoneySourceID As String = "PayMethod"

        ''' <summary>
        ''' The pay kinds a payment's money comes by.
        ''' </summary>
        Friend NotInheritable Class MoneySourceID_Value
            Public Shared ReadOnly Cash As String = CInt(PayMethods.Cash).ToString()
            Public Shared ReadOnly RipeCheque As String = CInt(PayMethods.Transfer).ToString()
            Public Shared ReadOnly IssuedCheque As String = CInt(PayMethods.Cheque).ToString()
            Public Shared ReadOnly ReceivedCheque As String = CInt(PayMethods.Pos).ToString()
        End Class
    End Class

    Friend NotInheritable Class FinanceTransactionsDetailFields
        Public Const ReferencedAccountInstanceId As String = "AccountId"
        Public Const IssuedChequeId As String = "ChequeID"
    End Class
End Class

''' <summary>
''' The costs of a transfer form's texts.
''' </summary>
Friend NotInheritable Class TransferTexts
    Public Const OptAccountTransfersString As String = "انتقال بین حساب"
End Class

Friend NotInheritable Class ErrorBoxTexts
    Public Shared ReadOnly MsgBoxOnFormLoadError As String = A.i.hh(1811)
    Public Shared ReadOnly MessageBoxCaption As String = A.i.hh(1927)
End Class

''' <summary>
''' The granted loans form's setting key for the bank's fee: while none is stored the fee is not
''' asked, and a stored 1 asks a reference number for a transfer or other payment.
''' </summary>
Friend NotInheritable Class ScaleConst
    Public Const karmozd As String = "Karmozd"
    Public Const InitCode As String = "-1"
End Class

''' <summary>
''' The extra transactions form's setting keys: the auto-filter row, and the receipt printed from a
''' stored report file.
''' </summary>
Friend NotInheritable Class MySettings
    Public Const AutoFilterRow As String = "optExtraTransactionsAutoFilter"
    Public Const AutoFilterRowOff As String = "0"
End Class

Friend NotInheritable Class SettingsEnum
    Public Const AutoFilterRowOn As String = "1"
End Class

Friend NotInheritable Class DataNames
    Public Const FormsPrnUseFormFile As String = "FormsPrnUseFormFile"
    Public Const FormsPrnFormFileName As String = "FormsPrnFormFileName"
End Class

''' <summary>
''' The names these forms use bare: the error box, texts, registry keys, the logo a receipt shows
''' (the program's folder and the logo's file) and the payment history's column names.
''' </summary>
Friend Module ChequesAccountsNames
    Public ReadOnly msgError As String = A.i.hh(1811)
    Public ReadOnly msgUnknownError As String = A.i.hh(1811)
    Public ReadOnly msgExecption As String = A.i.hh(1922)
    Public ReadOnly WriteErrorMessage As String = A.i.hh(1811)
    Public ReadOnly ErrorMsg As String = A.i.hh(1922)
    Public ReadOnly ErrorCaption As String = A.i.hh(1927)
    Public Const msgFillTheFields As String = "فیلدهای لازم را پر کنید"
    Public Const msgInsertRefNo As String = "شماره پیگیری را وارد نمایید"
    Public Const ReportCaption As String = "لیست تراکنش های متفرقه"
    Public Const txtDeleteText As String = "آیا مایل به حذف این تراکنش هستید؟"
    Public Const AreYouSureCaption As String = O.Confirmation
    Public Const txtDeleteTextExpensePayed As String = "این واریز در پرداخت هزینه ها آمده است. آیا ادامه می دهید؟"
    Public Const txtDeleteTextExpensePayedCaption As String = "اطلاعات مرتبط"
    Public Const SubKey As String = Config.RootSubKey
    Public Const FrmRegValueName As String = Config.RootSubKey
    Public Const FrmStateIsMaximized As String = "Maximized"
    Public ReadOnly MyDocumentsPath As String = A.k.ProgramFolder
    Public ReadOnly FrxResidDaryaftVajhPath As String = A.i.hh(47181)
    Public Const PayMethodColumnName As String = "PayMethod"
    Public Const AccountCodeColumnName As String = "ReferenceId"
    Public Const ChequeIDColumn As String = "ChequeID"
    Public Const ChequeNumberColumn As String = "ChequeNumber"
    Public Const ChequeDateColumn As String = "ChequeDate"
    Public Const ChequeBankNameColumn As String = "BankName"
End Module
