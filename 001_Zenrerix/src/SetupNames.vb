Imports System.Data.OleDb
Imports System.Runtime.CompilerServices

' The names the settings and setup forms use under holders of their own and that none of them
' declares: their messages, the names of the settings they keep, and their own names for the
' shared plumbing (the connection A.l.Connection, the user logged in A.k.UserId).

''' <summary>
''' The title of a cost type (Core's GetTitle), for the forms of the root namespace.
''' </summary>
Friend Module CostTypeTitles
    ''' <summary>
    ''' Extension methods may only be declared in a Module, which is why this is one. Code in the
    ''' root namespace can write costType.GetTitle() and gets back exactly what
    ''' Core.CoreModule.GetTitle returns for that value, since nothing is added or changed on the
    ''' way.
    ''' </summary>
    <Extension()>
    Friend Function GetTitle(ByVal costType As Core.CostTypes) As String
        Return Core.CoreModule.GetTitle(costType)
    End Function
End Module

''' <summary>
''' The title of a report made from a form: its caption without the spaces around it.
''' </summary>
Partial Friend NotInheritable Class CommonFunctions
    ''' <summary>
    ''' Trim drops white space only at the two ends, so "  Monthly  report " becomes "Monthly
    ''' report" with the inner double space kept. A title of Nothing throws NullReferenceException
    ''' rather than giving Nothing back.
    ''' </summary>
    Public Shared Function FixReportTitleName(ByVal title As String) As String
        Return title.Trim()
    End Function
End Class

Namespace PublicBLLCustomizations
    Partial Friend NotInheritable Class GeneralConstants
        ''' <summary>
        ''' Shared ReadOnly, so the resource text is read once, when GeneralConstants is first
        ''' touched, in the UI culture of that moment. A later change of culture doesn't reach this
        ''' field.
        ''' </summary>
        Public Shared ReadOnly SaveErrorMessage As String = My.Resources.ErrorMessageFormat
    End Class
End Namespace

Partial Class mngAllSettings
    ''' <summary>
    ''' Private and nested, so these names resolve only inside mngAllSettings. TranslatedMessage02
    ''' holds the same resource text as GeneralConstants.SaveErrorMessage. Being Shared ReadOnly,
    ''' each keeps the text read when its class was first used.
    ''' </summary>
    Private NotInheritable Class ObjectNames
        Public Shared ReadOnly TranslatedMessage02 As String = My.Resources.ErrorMessageFormat
        Public Shared ReadOnly ErrSaveChangesMessage As String = My.Resources.MSG_saving
        Public Shared ReadOnly OperationFailure As String = My.Resources.msgOperationFailed
        Public Shared ReadOnly AskSaveChanges As String = My.Resources.MSG_saving_changes
    End Class

    ''' <summary>
    ''' An instance field, so G is called again for each mngAllSettings that is built, right after
    ''' the base constructor and before the constructor's own statements. An exception thrown by
    ''' that call makes the form's New fail.
    ''' </summary>
    Private ReadOnly RegisterySoftware As String = G("res.registry.key.settings")
End Class

''' <summary>
''' The stand-in for the hidden tables holds no texts or values: a key gives its token, and a key
''' read with a default gives the default.
''' </summary>
Partial Class mngDuesKinds
    Partial Private NotInheritable Class Settings
        ''' <summary>
        ''' A non-Nothing default wins outright: MsgText("k", 0) returns the boxed 0 without looking
        ''' at the key. Only when no default is passed does it return what A.StrReg.GetReg gives for
        ''' the key. Inside mngDuesKinds the bare name Settings means this nested class, not
        ''' Core.Access.Settings.
        ''' </summary>
        Public Shared Function MsgText(ByVal key As String, Optional ByVal defaultValue As Object = Nothing) As Object
            If defaultValue IsNot Nothing Then Return defaultValue
            Return A.StrReg.GetReg(key)
        End Function
    End Class
End Class

Partial Class mngEncouragementProfileEdit
    ''' <summary>
    ''' Instance fields, so the resources are read afresh each time a mngEncouragementProfileEdit is
    ''' built, unlike the Shared holders in this file. ERORR_TITLE holds the saving message and
    ''' ERORR_CONECTION_TITLE the error title.
    ''' </summary>
    Private ReadOnly MsgGeneralError As String = My.Resources.ErrorMessageFormat
    Private ReadOnly ERORR_TITLE As String = My.Resources.MSG_saving
    Private ReadOnly ERORR_CONECTION_TITLE As String = My.Resources.ErrorTitle
End Class

Partial Class mngUnitsInvolvedWithExpenseType
    Private NotInheritable Class DataConnections
        ''' <summary>
        ''' Filled once from A.l.Connection when this class is first used; ReadOnly keeps that
        ''' object even if A.l.Connection later returns another. Inside this form the nested class
        ''' hides the top-level DataConnections of SharedNames.vb, which is filled the same way.
        ''' </summary>
        Public Shared ReadOnly FinancialDB As OleDbConnection = A.l.Connection
    End Class

    Private NotInheritable Class ZenrerixMessages
        ''' <summary>
        ''' ExceptionHeader, Exception and Error_Caption are Shared ReadOnly and keep the resource
        ''' text read on first use.
        ''' </summary>
        Public Shared ReadOnly ExceptionHeader As String = My.Resources.ErrorMessageFormat
        ''' <summary>
        ''' A Const, so its text is compiled into every place that uses it rather than read at run
        ''' time.
        ''' </summary>
        Public Const ExceptionFooterError As String = ""
        Public Shared ReadOnly Exception As String = My.Resources.operationNotSuccessful
        Public Shared ReadOnly Error_Caption As String = My.Resources.ErrorTitle
    End Class
End Class

Partial Class mngVirtualAccountCostKinds
    Private NotInheritable Class LanguageItems
        ''' <summary>
        ''' NewOrUpdateFailedPhrase shares the operationNotSuccessful resource with
        ''' ZenrerixMessages.Exception and lcnMsgBoxDescriptionGeneral, so editing that resource
        ''' changes all three messages.
        ''' </summary>
        Public Shared ReadOnly NewOrUpdateFailedPhrase As String = My.Resources.operationNotSuccessful
        Public Shared ReadOnly ErrorTitlePhrase As String = My.Resources.ErrorTitle
    End Class
End Class

Partial Class mngVirtualAccountEdit
    Private NotInheritable Class Strings
        Public Shared ReadOnly ErrorMessageTemplate As String = My.Resources.ErrorMessageFormat
        Public Shared ReadOnly ErrorTitel As String = My.Resources.ErrorTitle
        ''' <summary>
        ''' The two captions are literal Consts, not resources, so they don't follow the UI culture
        ''' and are compiled into the code that uses them.
        ''' </summary>
        Public Const newVirtualAccountTitel As String = "حساب مجازی جدید"
        Public Const CreateNewVirtualAccountButtonText As String = "ایجاد حساب مجازی"
    End Class
End Class

Partial Class mngVirtualAccounts
    ''' <summary>
    ''' Instance fields, read once for each mngVirtualAccounts that is built. lcnStr_Inactive below
    ''' is instead a literal Const compiled into each use.
    ''' </summary>
    Private ReadOnly lcnMsgBoxDescriptionError As String = My.Resources.ErrorMessageFormat
    Private ReadOnly lcnMsgBoxDescriptionGeneral As String = My.Resources.operationNotSuccessful
    Private ReadOnly lcnMsgBoxTitleError As String = My.Resources.ErrorTitle
    Private Const lcnStr_Inactive As String = "غیرفعال"
End Class

''' <summary>
''' The settings form's own values: the stored defaults of what has none yet.
''' </summary>
Partial Friend Class Globals
    Partial Friend Class OtherSettings
        ''' <summary>
        ''' Globals.OtherSettings is a different class from the top-level OtherSettings further
        ''' down; code outside Globals must write Globals.OtherSettings to reach these. Each of the
        ''' two key Consts holds its own name as its text.
        ''' </summary>
        Public Const AllowCalculateChargeAutomatically As String = "AllowCalculateChargeAutomatically"
        Public Const ApplicationMisc As String = ""
        ''' <summary>
        ''' Worked out once, when Globals.OtherSettings is first touched: it is the date
        ''' Core.PersianTools.GetPersianDate gives for the moment one year before Now. A session
        ''' that runs past midnight keeps the date of that first use. Where the same day doesn't
        ''' exist a year earlier, AddYears(-1) moves to the month's last day.
        ''' </summary>
        Public Shared ReadOnly ReportsInfoFromLastYear As String = Core.PersianTools.GetPersianDate(Now.AddYears(-1))
        Public Const SettingsFormOpened As String = "SettingsFormOpened"
        ''' <summary>
        ''' Takes IsTrue from SharedNames, itself A.i.hh(14471), so it comes from the same call as
        ''' Globals.OtherSettings.Yes. Reading IsTrue first initializes SharedNames if nothing has
        ''' used it yet.
        ''' </summary>
        Public Shared ReadOnly SettingsFormOpenedValue As String = IsTrue
    End Class
End Class

''' <summary>
''' A top-level class, separate from Globals.OtherSettings. mngSetting's Const PosInternetAddress
''' reads DefaultPosConnectionType from here, which a Const can only do because that member is
''' itself a Const.
''' </summary>
Friend NotInheritable Class OtherSettings
    ''' <summary>
    ''' The defaults are text, as the setting readers return strings. Code needing numbers must
    ''' parse them, for example CInt("10") gives 10.
    ''' </summary>
    Public Const DefaultAutoBackupFilesCount As String = "10"
    Public Const DefaultPOSCompanyId As String = "1"
    Public Const DefaultPosConnectionType As String = "COM"
    Public Const Web As String = "0"
    Public Const POS As String = ""
End Class

''' <summary>
''' The names of the settings the settings form keeps, and its messages. The reminders are read
''' under these names by the main window, the complex's name by the units' debts report, and the
''' quick-access panels' setting by the start.
''' </summary>
Partial Class mngSetting
    ''' <summary>
    ''' Each Const is the text a setting is saved and looked up under. Changing a string leaves any
    ''' value saved under the old text out of reach through the new one. Several differ from their
    ''' field's name: ComplexName is "ComplexNameSetting" and CollaborationSystemUsername is
    ''' "WebServiceUsername".
    ''' </summary>
    Private Const CalculateRemainingMethod_Default As String = "CalculateRemainingMethod"
    Private Const AscendingDate As String = "AscendingDate", FIFO As String = "FIFO", Manual As String = "Manual"
    ''' <summary>
    ''' Unlike the Consts around it, this key comes from G. It is a ReadOnly instance field, filled
    ''' as each mngSetting is constructed, and so can't appear where a constant expression is
    ''' required.
    ''' </summary>
    Private ReadOnly ShowMainDockPanels As String = G("res.db.table.Setting.field.ShowQuickAccessDockPanels")
    Private Const IsShowFilterRow As String = "ShowFilterRow"
    Private Const ShowChartAndDataInMainWindow As String = "ShowChartAndDataInMainWindow"
    Private Const ShowMonthCalendar As String = "ShowMonthCalendar"
    Private Const ShowContactDetailsInMainWindow As String = "ShowContactDetailsInMainWindow"
    Private Const ShowKalamBozorgan As String = "ShowKalamBozorgan"
    Private Const CheckNewerVersion As String = "CheckNewerVersion"
    Private Const AutoDownloadUpdate As String = "AutoDownloadUpdate"
    Private Const ConnectToHTTPS As String = "ConnectToHTTPS"
    Private Const ComplexName As String = "ComplexNameSetting"
    Private Const DefaultCashierName As String = "DefaultCashierName"
    Private Const DefaultStartDate As String = "DefaultStartDate"
    Private Const PayOnlyWithPOS As String = "PayOnlyWithPOS"
    Private Const RememberReportsStartDate As String = "RememberReportsStartDate"
    Private Const ActivateCallerID As String = "ActivateCallerID"
    Private Const Reminder4IssuedCheques As String = "Reminder4IssuedCheques"
    Private Const Reminder4IncomingCheques As String = "Reminder4IncomingCheques"
    Private Const Reminder4FinishedRents As String = "Reminder4FinishedRents"
    ''' <summary>
    ''' A Const taken from frmPreferences.cSodoorGhabz, so this form and frmPreferences use one key
    ''' text. Editing it there changes this key at the next build.
    ''' </summary>
    Private Const Reminder4CalcMonthlyCharge As String = frmPreferences.cSodoorGhabz
    Private Const Reminder4RecurringCosts As String = "Reminder4RecurringCosts"
    Private Const Reminder4RecurringDues As String = "Reminder4RecurringDues"
    Private Const Reminder4MandatoryContracts As String = "Reminder4MandatoryContracts"
    Private Const Reminder4ContractsExpiration As String = "Reminder4ContractsExpiration"
    Private Const Reminder4ContractsServicesDelay As String = "Reminder4ContractsServicesDelay"
    ''' <summary>
    ''' Reminder4LowInventory is stored under "Reminder4GroupAssets", so any reader of that setting
    ''' must use that text, not the field's name.
    ''' </summary>
    Private Const Reminder4LowInventory As String = "Reminder4GroupAssets"
    Private Const CollaborationSystemUsername As String = "WebServiceUsername"
    Private Const SyncWithWebAutomatically As String = "SyncWithWebAutomatically"
    Private Const SyncWithWebPeriodically As String = "SyncWithWebPeriodically"
    Private Const SyncWithWebManuallyConfirm As String = "SyncWithWebManuallyConfirm"
    Private Const SyncOnlinePaymentConfirm As String = "SyncOnlinePaymentConfirm"
    Private Const TargetBankAccount As String = "TargetBankAccount"
    Private Const PosNetworkInterface As String = "PosConnectionType"
    ''' <summary>
    ''' PosInternetAddress equals OtherSettings.DefaultPosConnectionType, "COM", which is the same
    ''' text as the default connection type. The key for the connection type itself is
    ''' PosNetworkInterface, "PosConnectionType".
    ''' </summary>
    Private Const PosInternetAddress As String = OtherSettings.DefaultPosConnectionType, PosSerialPort As String = "Kish"
    Private Const PosInternetPort As String = "PosPort"
    Private Const PosCompanySetting As String = "PosCompanyId"
    Private Const PosSerialSetting As String = "PosSerial"
    Private Const PosTerminalIDSetting As String = "PosTerminalId"
    Private Const PosSortCodeSetting As String = "PosReceiverId"
    Private Const PosSpeed As String = "PosSpeed"
    Private Const PosAccountSetting As String = "PosAccountId"
    Private Const automatic_backup As String = "AutoBackup"
    Private Const unlimit_backup As String = "UnlimitBackup"
    Private Const backup_file_count_limit As String = "AutoBackupFilesCount"
    Private Const BackupPath As String = "BackupPath"
    Private Const BackupInCloud As String = "BackupInCloud"
    Private Const CloudServerName As String = "CloudServer"
    Private Const SendDocumentHistoryToCloud As String = "SendDocumentHistoryToCloud"
    Private Const DropBoxToken As String = "DropBoxToken", SpecificFolder As String = "SpecificFolder"
    Private Const GoogleFolderId As String = "GoogleFolderId", GoogleRefreshToken As String = "GoogleRefreshToken"

    ''' <summary>
    ''' Instance fields filled as each mngSetting is built. DialogInfo_ErrorDescription and
    ''' msgErrorInDataOParation hold the same ErrorMessageFormat text, txtBtnNo holds the saving
    ''' message and txtAttention the attention caption.
    ''' </summary>
    Private ReadOnly DialogInfo_ErrorDescription As String = My.Resources.ErrorMessageFormat
    Private ReadOnly msgErrorInDataOParation As String = My.Resources.ErrorMessageFormat
    Private ReadOnly txtBtnNo As String = My.Resources.MSG_saving
    Private ReadOnly txtError As String = My.Resources.ErrorTitle
    Private ReadOnly txtAttention As String = My.Resources.notific_caption_Attention
    ''' <summary>
    ''' A composite format whose second argument comes first. String.Format(msgErrorInOpenBrowser,
    ''' "addr", "Error", "detail") gives "Error: addr", a line break, then "detail". Passing fewer
    ''' than three arguments throws FormatException.
    ''' </summary>
    Private Const msgErrorInOpenBrowser As String = "{1}: {0}" & vbCrLf & "{2}"
    Private Const msgAreYouSureRemoveDefaultCloudServer As String = "اطلاعات ورود به این سرور ابری پاک شود؟"
    Private Const msgPoS_ErrorMessage As String = "دستگاه کارتخوان پاسخ نداد."

    ''' <summary>
    ''' The online payment help link opens the address it shows.
    ''' </summary>
    Private ReadOnly Property msgOnlinePayWebsite As String
        Get
            ' Read from the hyperlink editor on every access, not cached, so it follows any later
            ' change of EditValue; CStr converts whatever object EditValue holds to text.
            Return CStr(HyperLinkEditOnlinePaymentHelp.EditValue)
        End Get
    End Property

    ''' <summary>
    ''' The wait panel of a terminal's test, which nothing shows yet (btnTestPOS does nothing).
    ''' </summary>
    Private ReadOnly pcwPOSWaitForComming As New DevExpress.XtraEditors.PanelControl()
End Class

Partial Class mngEncouragementProfileDuesKinds
    ''' <summary>
    ''' Instance fields. DatabaseQueryError uses the RetriveData resource, which
    ''' mngRecPaySetting.ErrorMessages.msgErrorDetail also uses.
    ''' </summary>
    Private ReadOnly ServerGroupMessageShowFormat As String = My.Resources.ErrorMessageFormat
    Private ReadOnly DatabaseQueryError As String = My.Resources.RetriveData
    Private ReadOnly ErrorCaption As String = My.Resources.ErrorTitle
End Class

''' <summary>
''' The monthly charge formula's settings; the default charge kind is the monthly charge's kind
''' the database ships (1), under its title.
''' </summary>
Partial Friend NotInheritable Class SettingStrings
    ''' <summary>
    ''' Consts, compiled into each use. Several key texts differ from their names: IsWinterPeriod is
    ''' "SeasonalCharge", UseHijriSolarMonth is "UseHijriMonth" and IsResidencePersistResponse is
    ''' "UseResidenceRecords".
    ''' </summary>
    Public Const perceptionDateNormalDays As String = "PerceptionDateNormalDays"
    Public Const IsResidencePersistResponse As String = "UseResidenceRecords"
    Public Const IsWinterPeriod As String = "SeasonalCharge"
    Public Const UseHijriSolarMonth As String = "UseHijriMonth"
    Public Const defaultChargeKindId As String = "DefaultChargeKindId"
    ''' <summary>
    ''' This one is the title text itself, not a key. SettingStrings also gets valueTrue and
    ''' valueFalse from the part of this partial class in SharedNames.vb.
    ''' </summary>
    Public Const defaultChargekindTitle As String = "شارژ ماهانه"
End Class

Partial Class mngFormula
    ''' <summary>
    ''' Application.ProductName comes from the entry assembly's product attribute, read as each
    ''' mngFormula is built. errDescription holds the saving message and errText the error title.
    ''' </summary>
    Private ReadOnly lstAppTitle As String = Application.ProductName
    Private ReadOnly errTryAgain As String = My.Resources.ErrorMessageFormat
    Private ReadOnly errDescription As String = My.Resources.MSG_saving
    Private ReadOnly errText As String = My.Resources.ErrorTitle
End Class

''' <summary>
''' The penalty settings: when a penalty is recorded (1 at once, 4 with the receipt) and the
''' rounding of its amount.
''' </summary>
Partial Class mngPenaltyProfiles
    Private NotInheritable Class SettingsKeys
        ''' <summary>
        ''' Key texts: AllowSendSMSAfterPayrollSave is stored as "PenaltySendSMS", and the others
        ''' carry a "Penalty" prefix their field names lack.
        ''' </summary>
        Public Const AllowSendSMSAfterPayrollSave As String = "PenaltySendSMS"
        Public Const ConfirmBeforeInsert As String = "PenaltyConfirmBeforeInsert"
        Public Const PenaltyRecordTimingKey As String = "PenaltyRecordingTimeTypeID"
        Public Const UseMoneyRounding As String = "PenaltyUseRounding"
        Public Const RoundAmount As String = "PenaltyRoundAmount"
    End Class

    Private NotInheritable Class SettingsDefaultValues
        ''' <summary>
        ''' Defaults are text. "1" must be parsed by code needing a number, and "False" is read as
        ''' False by both CBool and Boolean.Parse.
        ''' </summary>
        Public Const PenaltyRecordTimingDefaultValue As String = "1"
        Public Const UseMoneyRoundingDefaultValue As String = "False"
    End Class

    Private NotInheritable Class MyMessages
        Public Shared ReadOnly LoadingDataError As String = My.Resources.ErrorMessageFormat
        Public Const PenaltyProfile As String = "پروفایل جریمه"
        Public Shared ReadOnly Err As String = My.Resources.Err
        Public Const DeleteReferencesFirst As String = "نخست پیوند این پروفایل با انواع بدهی را بردارید."
        ''' <summary>
        ''' A Shared ReadOnly copy of the Const above, so both hold identical text and editing the
        ''' Const changes both.
        ''' </summary>
        Public Shared ReadOnly DeleteReferencesFirst2 As String = DeleteReferencesFirst
        Public Shared ReadOnly Notification As String = My.Resources.notific_caption_Attention
        Public Shared ReadOnly SureToDeleteItem As String = My.Resources.DoyousureToDelet
        Public Shared ReadOnly Confirmation As String = My.Resources.CONFIRMATION_TITLE
    End Class

    Private NotInheritable Class AccessMessages
        ''' <summary>
        ''' A Const, so any code testing a message against it tests this exact English wording.
        ''' </summary>
        Public Const FKConstraintRefError As String = "FOREIGN KEY constraint failed"
    End Class
End Class

Partial Friend NotInheritable Class FieldValues
    ''' <summary>
    ''' Joins FieldValues in SharedNames.vb, where ValYes and ValNo come from A.i.hh; here ValZero
    ''' is the literal "0".
    ''' </summary>
    Public Const ValZero As String = "0"
End Class

''' <summary>
''' The receipt and payment rules' settings: the next receipt number is the one the receipts take
''' (LastResid), and the bank wage's cost kind the one the payments file their wage under.
''' </summary>
Partial Class mngRecPaySetting
    Private NotInheritable Class TableCols
        ''' <summary>
        ''' KeyResidentCount is stored under "LastResid", not its own name. The other keys repeat
        ''' their field names as text.
        ''' </summary>
        Public Const KeyResidentCount As String = "LastResid"
        Public Const KeyNecessaryAccount As String = "KeyNecessaryAccount"
        Public Const KeyNecessaryPayNum As String = "KeyNecessaryPayNum"
        Public Const KeyMustPayAllDues As String = "KeyMustPayAllDues"
        Public Const KeyLockCreditFormPayersReciepts As String = "KeyLockCreditFormPayersReciepts"
        Public Const KeyLockCreditAmountOfOwners As String = "KeyLockCreditAmountOfOwners"
        Public Const KeyLockCreditAmountOfResidents As String = "KeyLockCreditAmountOfResidents"
        Public Const KeyCostKindIdKarmozd As String = "KeyCostKindIdKarmozd"
    End Class

    Private NotInheritable Class ErrorMessages
        ''' <summary>
        ''' Read once, when ErrorMessages is first used. MsgConnectDbFailed is the general
        ''' ErrorMessageFormat text, the same one several forms above use.
        ''' </summary>
        Public Shared ReadOnly MsgConnectDbFailed As String = My.Resources.ErrorMessageFormat
        Public Shared ReadOnly msgErrorDetail As String = My.Resources.RetriveData
        Public Shared ReadOnly msgConnectDbFailedtitle As String = My.Resources.ErrorTitle
    End Class
End Class
