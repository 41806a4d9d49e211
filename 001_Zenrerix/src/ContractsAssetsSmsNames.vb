' The names the contracts, assets, SMS and help forms use under their own holders and that none of
' them declares: their texts, setting keys and registry names.

Partial Class mngContractTypes
    Private Const ConfigureKeyName As String = "Zenrerix"

    Private NotInheritable Class ConfigBoundry
        Public Const User As String = "mngContractTypes_ShowAutoFilterRow"
    End Class

    Private NotInheritable Class ConfigCategory
        Public Const AutoFilterRow As String = "False"
    End Class

    ''' <summary>
    ''' The form's messages by name.
    ''' </summary>
    Private NotInheritable Class Language
        ''' <summary>
        ''' Only the key IsUsed has a sentence of its own. Any other key, Nothing included, falls to
        ''' Case Else and gets the two-placeholder format. With "A" and "B" as arguments, that
        ''' format yields "A:", a line break, then "B".
        ''' </summary>
        Public Shared Function GetSentence(ByVal key As String) As String
            Select Case key
                Case "IsUsed" : Return "قراردادی از این نوع ثبت شده است و این نوع حذف نمی شود."
                Case Else : Return "{0}:" & vbCrLf & "{1}"
            End Select
        End Function

        ''' <summary>
        ''' Only DeleteNotAllowed has its own word. Every other key returns the same word as
        ''' msg.Title_Error, so an unknown key still gives a usable caption.
        ''' </summary>
        Public Shared Function GetWord(ByVal key As String) As String
            Select Case key
                Case "DeleteNotAllowed" : Return "حذف مجاز نیست"
                Case Else : Return "خطا"
            End Select
        End Function
    End Class
End Class

Partial Class optContractServices
    ''' <summary>
    ''' This is the same two-placeholder format: {0}, a colon and a line break, then {1}.
    ''' </summary>
    Private Const msgError As String = "{0}:" & vbCrLf & "{1}"
End Class

Partial Class mngSMSTemplates
    Private Const ex_Error As String = "خطا: "
    ''' <summary>
    ''' A Const built from another Const is fixed when compiled, so changing msg.Title_Error changes
    ''' this title and every other title taken from it.
    ''' </summary>
    Private Const ex_Title As String = msg.Title_Error
End Class

Partial Class optAssetsSerials
    Private NotInheritable Class UI
        ''' <summary>
        ''' Both placeholders follow the colon with no separator between them, so any space or line
        ''' break between the two parts must come from the arguments themselves.
        ''' </summary>
        Public Const ErrorMessage As String = "خطا در انجام عملیات:{0}{1}"
        Public Const DeleteProcessserials As String = "شماره های سریال حذف شده از فهرست کالا پاک می شوند."
        Public Const Warning As String = R.Warning
        Public Const ValidateSerialError As String = "شماره سریال و شماره اموال را وارد کنید"
    End Class

    Private NotInheritable Class MessageTitle
        Public Const Err As String = msg.Title_Error
    End Class
End Class

Partial Class optAssets
    Private Const CompanyRegName As String = "optAssets_ShowAutoFilterRow"
    Private Const AutoCollapseGroup As String = ""
    Private Const RegCompany As String = Config.RootSubKey
    Private Const FormMax As String = "Maximized"
    ''' <summary>
    ''' This joins two values with a comma; String.Format with 800 and 600 gives "800,600".
    ''' </summary>
    Private Const NormalSizeVal As String = "{0},{1}"
    Private Const insertdatabasemessage As String = "{0}:" & vbCrLf & "{1}"
    Private Const msgerror As String = "خطا در انجام عملیات"
    Private Const msghead As String = msg.Title_Error
    Private Const areyousure As String = "آیا از حذف این دارایی و همه سوابق و شماره های سریال آن مطمئن هستید؟"
    Private Const areyousurehead As String = "حذف دارایی"
    Private Const rowdeletedmessage As String = "دارایی حذف شد"
    Private Const assetreporttitle As String = "فهرست دارایی ها"
    ''' <summary>
    ''' The text uses only {1}. String.Format still needs at least two arguments, so the first one
    ''' is passed but never shown; with a single argument the call throws FormatException.
    ''' </summary>
    Private Const printassethead As String = "سوابق دارایی: {1}"
    ''' <summary>
    ''' This takes three arguments: {0} follows the number word, {1} stands alone between dashes,
    ''' and {2} follows the stock word. For 5, a name and 3 it reads number 5, the name, stock 3.
    ''' </summary>
    Private Const printbodyassetandhistory As String = "شماره {0} - {1} - موجودی {2}"
    Private Const areyousuredelete As String = "آیا از حذف این سابقه مطمئن هستید؟"
    Private Const deleteheader As String = "حذف سابقه"
    Private Const aredeleteserialsboundtothathistory As String = "شماره سریال ثبت شده با این سابقه هم حذف می شود. ادامه می دهید؟"
    Private Const areyousuredeleteserials As String = "حذف شماره سریال"
    Private Const dontdeleteconsumehistory As String = "با حذف این سابقه موجودی دارایی کمتر از صفر می شود؛ ابتدا سوابق برداشت از آن را حذف کنید."
    Private Const lowstockalert As String = "موجودی دارایی به حد هشدار رسیده است"
    Private Const addtext As String = "افزودن"
    Private Const givetext As String = "امانت"
    Private Const rerturntext As String = "برگشت"
    Private Const lendtext As String = "مصرف"
    Private Const solden As String = "فروش"
    Private Const repairtext As String = "تعمیر"
    Private Const throwawaytext As String = "دور ریختن"
End Class

Partial Class optAssetsAdd
    Private Const PublicMessageFormat As String = "{0}:" & vbCrLf & "{1}"

    Private NotInheritable Class Messageboxes
        Public Const MessageTitle As String = msg.Title_Error
        Public Const miscapp As String = "دارایی تکراری"
    End Class
End Class

Partial Class optAssetsEdit
    Private Const MsgStrTry As String = "{0}:" & vbCrLf & "{1}"
    Private Const MsgTitleError As String = msg.Title_Error
    Private Const MsgStrExistAsset As String = "برای این نوع دارایی، دارایی دیگری ثبت شده است؛ آن را ویرایش کنید."
    Private Const MsgTitleInformation As String = "دارایی تکراری"
End Class

Partial Class optAssetsChanges
    Private NotInheritable Class Env
        Public Const ErrorTemplate As String = "{0}:" & vbCrLf & "{1}"
    End Class
End Class

Partial Class rptSMSList
    Private Const REGISTRY_MAIN_KEY As String = Config.RootSubKey
    Private Const REGISTRY_SMSReport_FormSize As String = "rptSMSList"
End Class

''' <summary>
''' The SMS list's messages by name.
''' </summary>
Partial Friend Class msg
    ''' <summary>
    ''' {0} goes inside the first line of the message and {1} starts a new line beneath it.
    ''' </summary>
    Public Const ErrLoadingFormX As String = "خطا در بارگذاری {0}:" & vbCrLf & "{1}"
    Public Const Title_reporting As String = "فهرست پیامک ها"
    Public Const Title_Error As String = "خطا"
End Class

Namespace Global
    ''' <summary>
    ''' The setting reader and the people list under the names the SMS list gives them.
    ''' </summary>
    Partial Friend NotInheritable Class Localization
        ''' <summary>
        ''' This simply hands off to A.l.SettingValue, which reads through the program's one shared
        ''' connection. Unlike that method, here the default must always be passed.
        ''' </summary>
        Public Shared Function SettingValue(ByVal key As String, ByVal defaultValue As String) As String
            Return A.l.SettingValue(key, defaultValue)
        End Function

        ''' <summary>
        ''' Each read calls GetPersonsWithUnits again with False and an empty text on the shared
        ''' connection's string. The property keeps no copy between reads.
        ''' </summary>
        Public Shared ReadOnly Property PersonsWithUnits As DataTable
            Get
                Return Zenrerix.Core.Access.PersonUnit.GetPersonsWithUnits(False, "", A.l.Connection.ConnectionString)
            End Get
        End Property
    End Class
End Namespace

Partial Class mngSMSSettings
    ''' <summary>
    ''' The pattern buttons of the dues texts copy the text's pattern parameters as the others do.
    ''' </summary>
    Private Sub DisplayPattern(ByVal smsText As String)
        CopyPatternParametersToClipboard(smsText)
    End Sub

    Private NotInheritable Class ClsLanguage
        Public Const Zenrerix As String = "Zenrerix"
        Public Const DBAccessError As String = "{0}:" & vbCrLf & "{1}"
        Public Const DBAccessErrorDescription As String = "خطا در خواندن تنظیمات پیامک"
        Public Const DBAccessErrorTitle As String = msg.Title_Error
        Public Const DBInsertError As String = "{0}:" & vbCrLf & "{1}"
        Public Const DBInsertErrorDescription As String = "خطا در انجام عملیات"
        Public Const DBInsertErrorTitle As String = msg.Title_Error
        ''' <summary>
        ''' The placeholders appear out of order: {1} comes first, after the help word, and {0}
        ''' after the colon. String.Format with "not found" and "X" shows X first and "not found" at
        ''' the end.
        ''' </summary>
        Public Const HTMLHelpError As String = "راهنمای {1} باز نشد: {0}"
        ''' <summary>
        ''' This is paired with OperationSuccessful as the caption once the copy made in
        ''' DisplayPattern succeeds.
        ''' </summary>
        Public Const CopyingPatternParametorInClipboardWasSuccessful As String = "متن پیام با پارامترهای الگو کپی شد."
        Public Const OperationSuccessful As String = "عملیات موفق"
    End Class
End Class
