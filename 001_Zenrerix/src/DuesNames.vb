Imports Zenrerix.Core.Access

' The names the dues forms (the monthly charge, a due's add, edit, split, discount and details,
' the dues list, the dispensation, the recurring dues and the discounts list) use under their own
' holders and that none of them declares: their texts, setting keys and column names.

Partial Friend NotInheritable Class FlipPersianTexts
    ''' <summary>
    ''' ExceptionText names what failed (the load), and ExceptionTitle is the shared
    ''' msg.Title_Error.
    ''' </summary>
    Public Const ExceptionText As String = "بارگذاری انواع عوارض"
    Public Const ExceptionTitle As String = msg.Title_Error
End Class

Partial Friend NotInheritable Class clsInfo
    ''' <summary>
    ''' The texts of a failed load: ERROR_Load takes what failed and the exception's message.
    ''' </summary>
    Friend NotInheritable Class MsgText
        ''' <summary>
        ''' For example, String.Format(ERROR_Load, TEXT_Data, ex.Message) gives "خطا در بارگذاری
        ''' اطلاعات" on the first line and the message on the second.
        ''' </summary>
        Public Const ERROR_Load As String = "خطا در بارگذاری {0}" & vbCrLf & "{1}"
        Public Const TEXT_Data As String = "اطلاعات"
        Public Const TEXT_Release_Problem As String = msg.Title_Error
    End Class
End Class

Partial Class optDueAddDiscount
    ''' <summary>
    ''' Core.MyError_ExceptionMsg is shared with Constants.DatabaseErrorMessage,
    ''' PublicMessageTemplates.MSG004_UnClassified, SoftSettings.Exception_Message and
    ''' optDues.frmExps.
    ''' </summary>
    Private Const ErrorMessageBase As String = Core.MyError_ExceptionMsg
    Private Const ErrorMessageBaseCaption As String = msg.Title_Error
    Private Const MessageBoxCaption As String = "تخفیف"
End Class

Partial Class optDiscounts
    ''' <summary>
    ''' Both placeholders follow the text with no space or line break between them. Any separation,
    ''' such as a vbCrLf passed as {0}, must come from the arguments.
    ''' </summary>
    Private Const MessageErrorInUpdateputTemplate As String = "خطا در بارگذاری یا ذخیره تخفیف ها{0}{1}"
    Private Const MessageErrorSaveChangesTitle As String = msg.Title_Error
    Private Const MessageTitleConfirmationWord As String = "پیغام"
    ''' <summary>
    ''' Config.RootSubKey is also the registry base of mngRecurringDues, optDues and SoftSettings.
    ''' </summary>
    Private Const Settings_User_FormsSizeKey As String = Config.RootSubKey
    Private Const FormMaximizedWord As String = "Maximized"
    ''' <summary>
    ''' The size is stored as width*height, for example "800*600". The recurring dues grid uses
    ''' "{0}x{1}" and optDues uses "{0},{1}", so each stored size only reads back with its own
    ''' form's format.
    ''' </summary>
    Private Const FormNormalSizeFormat As String = "{0}*{1}"
End Class

Friend NotInheritable Class Settings_User_Discounts
    ''' <summary>
    ''' This is a setting key, not a column. It is kept apart from Field_Discounts.
    ''' </summary>
    Public Const ShowCanceledDiscounts As String = "ShowCanceledDiscounts"
End Class

''' <summary>
''' The columns of Discounts.GetDiscounts that the discounts list stores back.
''' </summary>
Friend NotInheritable Class Field_Discounts
    ''' <summary>
    ''' Casing matters when these are used as DataRow column names: "Id" here versus "ID" in
    ''' Constants.
    ''' </summary>
    Public Const Id As String = "Id"
    Public Const Comment As String = "Comment"
    Public Const IsSystematic As String = "IsSystematic"
End Class

''' <summary>
''' The recurring dues grid's columns, texts and setting keys (the window's size is stored where
''' optRecurringDuesInsert reads it back: IsMaximized, or width x height), and the monthly charge
''' form's columns.
''' </summary>
Friend NotInheritable Class Constants
    ''' <summary>
    ''' Constants.DuesKindId holds "DuesKindID" with a capital ID. Go by the value.
    ''' </summary>
    Public Const ID As String = "ID"
    Public Const Amount As String = "Amount"
    Public Const Comments As String = "Comments"
    Public Const FromDate As String = "FromDate"
    Public Const ToDate As String = "ToDate"
    Public Const DuesKindId As String = "DuesKindID"
    Public Const AdditionalTitle As String = "AdditionalTitle"
    Public Const PersonId As String = "PersonID"
    Public Const PersonUnitId As String = "PersonUnitID"
    Public Const DatabaseErrorMessage As String = Core.MyError_ExceptionMsg
    Public Const DatabaseSaveErrorMessage As String = "خطا در ذخیره وجوه مکرر"
    Public Const DatabaseErrorMessageTitle As String = msg.Title_Error
    Public Const ValueMissingError As String = "این مقدار را وارد کنید"
    Public Const SelectPersonUnitMsg As String = "انتخاب ----"
    Public Const OwnerDescTemp As String = " - مالک: "
    Public Const SaveChangesMessage As String = "تغییرات ذخیره شود؟"
    Public Const SaveChanges As String = "ذخیره تغییرات"
    Public Const RecurringDuesWinState As String = "mngRecurringDues"
    ''' <summary>
    ''' For example, a normal window would be kept as "1024x768" through RecurringDuesWinSize, and a
    ''' maximized one as the text "IsMaximized".
    ''' </summary>
    Public Const MaximizedState As String = "IsMaximized"
    Public Const RecurringDuesWinSize As String = "{0}x{1}"
    Public Const WinShowAutoFilterRows As String = "ShowAutoFilterRow"
    ''' <summary>
    ''' Shared ReadOnly fields are set by the class's type initializer on first use, because a call
    ''' to A.i.hh cannot be a constant. The 14568 call is the same one as optHazineha.SNo.
    ''' </summary>
    Public Shared ReadOnly WinShowAutoFilterRowsDefVal As String = A.i.hh(14568)
    Public Shared ReadOnly ShowAutoFilterRows As String = A.i.hh(14471)

    ''' <summary>
    ''' The Global prefix is needed: inside Constants, the bare name FildsName would mean this
    ''' nested class itself. Inheriting gives Constants.FildsName.GlobalsFieldsId and the rest the
    ''' same values as the top-level FildsName.
    ''' </summary>
    Friend NotInheritable Class FildsName : Inherits Global.Zenrerix.FildsName : End Class
End Class

Friend NotInheritable Class DBFieldNames
    Public Const UnitName As String = "UnitName"
    ''' <summary>
    ''' The Owner column is named "IsOwner".
    ''' </summary>
    Public Const Owner As String = "IsOwner"
End Class

Friend NotInheritable Class FieldNames
    Public Const PersonId As String = "PersonID"
End Class

Friend NotInheritable Class FieldNamesWithParam
    ''' <summary>
    ''' The trailing space lets an id be appended directly: FieldNamesWithParam.Id &amp; 5 gives "ID
    ''' = 5", a filter expression.
    ''' </summary>
    Public Const Id As String = "ID = "
End Class

Partial Class mngRecurringDues
    Private Const BaseRegistry As String = Config.RootSubKey
    ''' <summary>
    ''' BaseDfs is "سابق", the same filter text as optDues.personFilter.
    ''' </summary>
    Private Const BaseDfs As String = "سابق"

    ''' <summary>
    ''' The persons the grid's person column offers, read once.
    ''' </summary>
    Private Shared formPersonsWithUnits As DataTable
End Class

Partial Class optRecurringDuesInsert
    ''' <summary>
    ''' The persons the grid's person column offers, read once.
    ''' </summary>
    Private Shared InfrastructurePersonList As DataTable
End Class

Friend NotInheritable Class PublicMessageTemplates
    ''' <summary>
    ''' All three alias shared constants except Error01, which is this form's own text.
    ''' </summary>
    Public Const MSG004_UnClassified As String = Core.MyError_ExceptionMsg
    Public Const MSG004_UnClassified_Error01 As String = "خطا در ثبت وجوه مکرر"
    Public Const MSG004_UnClassified_Title As String = msg.Title_Error
End Class

Partial Friend NotInheritable Class StringList
    Public Const optDue_AutoRoundValue As String = "optDue_AutoRoundValue"
    Public Const optDue_AutoRoundValueWith As String = "optDue_AutoRoundValueWith"
    ''' <summary>
    ''' optDue_AutoPayCondition is a key. Val_Cash and Val_Credit are plain text values, and
    ''' "Credit" is also SoftSettings.AutoPayCondition_AutoPayByUserCreditAmount.
    ''' </summary>
    Public Const optDue_IsAutoPay As String = "optDue_IsAutoPay"
    Public Const optDue_AutoPayCondition As String = "optDue_AutoPayCondition"
    Public Const optDue_SendSMS As String = "optDue_SendSMS"
    Public Const optDueKind_Grass As String = "optDueKind_Grass"
    Public Const Val_Cash As String = "Cash"
    Public Const Val_Credit As String = "Credit"
    Public Const Owner As String = "مالک"
    Public Const Tenant As String = "مستاجر"
    Public Const AllMembers As String = "همه ساکنین"
    Public Const AllOwners As String = "همه مالکین"
    Public Const AllTenants As String = "همه مستاجرین"
    ''' <summary>
    ''' Many error formats alias this one. For example, String.Format(ErrorOccuredOn, Loading,
    ''' ex.Message) gives "خطا در بارگذاری" on the first line and the message on the second.
    ''' </summary>
    Public Const ErrorOccuredOn As String = "خطا در {0}" & vbCrLf & "{1}"
    Public Const Loading As String = "بارگذاری"
    Public Const LoadError As String = msg.Title_Error
End Class

Partial Class optDueEdit
    ''' <summary>
    ''' The trailing vbCrLf puts whatever is appended, such as the exception's message, on its own
    ''' line.
    ''' </summary>
    Private Const ERROR_DB As String = "خطا در ویرایش وجه" & vbCrLf
    Private Const ERROR_SHOW_MSG_TITLE As String = msg.Title_Error
End Class

Partial Friend NotInheritable Class Common
    Friend NotInheritable Class CommonMessages
        ''' <summary>
        ''' UnknownError is this same two-placeholder format.
        ''' </summary>
        Public Const UnknownError As String = StringList.ErrorOccuredOn
    End Class
End Class

Partial Class optDues
    Private Const ShowGridLayoutInIni As String = "optDuesShowAutoFilterRow"
    Private Const tahvilChangedInt As String = "NO"
    Private Const personFilter As String = "سابق"
    ' The calendar of the month list (CalendarType) and whether the monthly charges are quarterly
    ' (UseQuarterForMonthlyCharges, which ListData reads too): "1" for the Hijri calendar and for
    ' quarters.
    Private Const CalendarIni As String = Core.Access.Settings.LocalizationOptions.CalendarType
    Private Const CalendarMonthsIni As String = "UseQuarterForMonthlyCharges"
    Private Const LanguageInt As String = "0"
    Private Const gregonain As String = "1"
    ''' <summary>
    ''' There are twelve values, taken from every third entry of gstrMonths: ckm0 is entry 0, ckm1
    ''' entry 3, and ckm11 entry 33. gstrMonths needs at least 34 entries, or optDues' type
    ''' initializer throws on first use.
    ''' </summary>
    Private Shared ReadOnly ckm0 As String = ChargeCalculation.gstrMonths(0), ckm1 As String = ChargeCalculation.gstrMonths(3), ckm2 As String = ChargeCalculation.gstrMonths(6),
        ckm3 As String = ChargeCalculation.gstrMonths(9), ckm4 As String = ChargeCalculation.gstrMonths(12), ckm5 As String = ChargeCalculation.gstrMonths(15),
        ckm6 As String = ChargeCalculation.gstrMonths(18), ckm7 As String = ChargeCalculation.gstrMonths(21), ckm8 As String = ChargeCalculation.gstrMonths(24),
        ckm9 As String = ChargeCalculation.gstrMonths(27), ckm10 As String = ChargeCalculation.gstrMonths(30), ckm11 As String = ChargeCalculation.gstrMonths(33)
    ''' <summary>
    ''' There are four values, taken from every second entry of gstrBimonths (0, 2, 4, 6), so it
    ''' needs at least seven entries.
    ''' </summary>
    Private Shared ReadOnly cm0 As String = ChargeCalculation.gstrBimonths(0), cm1 As String = ChargeCalculation.gstrBimonths(2),
        cm2 As String = ChargeCalculation.gstrBimonths(4), cm3 As String = ChargeCalculation.gstrBimonths(6)
    ''' <summary>
    ''' These are two-digit, zero-padded month texts, so "02" sorts and compares before "10" as
    ''' text.
    ''' </summary>
    Private Const cm0Ini As String = "01", cm1Ini As String = "02", cm2Ini As String = "03", cm3Ini As String = "04", cm4Ini As String = "05", cm5Ini As String = "06",
        cm6Ini As String = "07", cm7Ini As String = "08", cm8Ini As String = "09", cm9Ini As String = "10", cm10Ini As String = "11", cm11Ini As String = "12"
    Private Const onlyMonthlyChargesCaption As String = "فقط شارژهای فصلی"
    Private Const frmExps As String = Core.MyError_ExceptionMsg
    Private Const allExp As String = "خطا در فهرست وجوه"
    Private Const allExpTitle As String = msg.Title_Error
    ''' <summary>
    ''' NormalMode "{0},{1}" is the same format as SoftSettings.RegistrySizeMakValue.
    ''' optMohasebeSharjMahane's stored size and optDues' stored size share one layout.
    ''' </summary>
    Private Const AppRegistryPath As String = Config.RootSubKey
    Private Const allForms As String = "optDues"
    Private Const FormState As String = "optRecurringDuesInsertSize"
    Private Const optDuesState As String = "rptDuesSize"
    Private Const Maximized As String = "Maximized"
    Private Const NormalMode As String = "{0},{1}"
    ''' <summary>
    ''' A Yes of the dues' Shared and IsSystematic columns.
    ''' </summary>
    Private Const allYes As Boolean = True
    Private Const allIconInfo As String = "پیغام"
    Private Const shareDues As String = "این وجه بین چند نفر مشترک است"
    Private Const systematicDues As String = "این وجه را سامانه صادر کرده است"
    Private Const onlySimpleDuesForCredit As String = "تنها وجوه ساده را می توان بین مالکین تقسیم کرد"
    Private Const rowsHaveMoreThanOneSelectedInGrid As String = "تنها یک ردیف را انتخاب کنید"
    ''' <summary>
    ''' These four are aliases of one text, so any single check can be reworded without touching the
    ''' others.
    ''' </summary>
    Private Const rowsHaveMoreThanOneSelectedForSplit As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForPrint As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForMoreInfo As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForDiscount As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const cantSplitDocumentOrLawyer As String = "وجوهی که سامانه صادر کرده است را نمی توان تفکیک کرد یا تخفیف داد"
    Private Const deleteNotPermittedForPaidDues As String = "این وجه پرداخت شده است"
    Private Const deleteDuesPenaltyProfileStatus As String = "سابقه جریمه وجوه انتخاب شده پاک شود؟"
    ''' <summary>
    ''' This aliases O.Confirmation.
    ''' </summary>
    Private Const deleteConfirm As String = O.Confirmation
    Private Const resetPenaltyNotPermittedForPaidDues As String = "جریمه های پرداخت شده پاک نمی شوند"
    Private Const deleteDuesPenaltyProfileStatusConfirmation As String = "سابقه جریمه پاک شد"
    Private Const logger As String = "پیغام"
    ' The income receipt's columns (Reports.ResidDaramadhaDataSet) and what fills them.
    Private Const TrnsactionColumn As String = "TransactionId"
    ''' <summary>
    ''' Two pairs name the same column: CompanyNameModified and ZenrerixName are both "CompanyName",
    ''' and CompanyAddressColumn and Address are both "CompanyAddress".
    ''' </summary>
    Private Const CompanyNameModified As String = "CompanyName"
    Private Const CompanyLogoColumn As String = "CompanyLogo"
    Private Const CompanyAddressColumn As String = "CompanyAddress"
    Private Const CompanyDueQouteColumn As String = "DueQuote"
    Private Const CompanyCommentColumn As String = "Comment"
    Private Const CaptionPrintTime As String = "PrintTime"
    Private Const ZenrerixName As String = "CompanyName"
    Private Const Address As String = "CompanyAddress"
    Private Const logoinexe As String = Core.Access.Settings.LogoName
    Private Const ReportEnginName As String = "ReportEngine"
    Private Const PathReportFileName As String = "ResidDaramadFile"
    ''' <summary>
    ''' noValue and fileReportEngine are the texts "0" and "1". Compare them as strings, not
    ''' numbers.
    ''' </summary>
    Private Const noValue As String = "0"
    Private Const fileReportEngine As String = "1"

    ''' <summary>
    ''' The persons the grid's person column shows by name.
    ''' </summary>
    Private ReadOnly Property DueForTypes As DataTable
        Get
            ' Each Get runs the query again and returns a new table. It passes False and the
            ' "سابق" filter text with the connection.
            Return PersonUnit.GetPersonsWithUnits(False, personFilter, A.l.Connection.ConnectionString)
        End Get
    End Property
End Class

''' <summary>
''' The columns the monthly charge form reads: of the calculated charges
''' (ChargeCalculation.Calculate), of the units (Units.GetUnitsAsDataTable) and of the residents
''' (PersonUnit.GetPersonUnits).
''' </summary>
Friend Class FildsName
    Public Const GlobalsFieldsId As String = "Id"
    Public Const GlobalsFieldsName As String = "UnitName"
    Public Const GlobalsFieldsGroupName As String = "GroupName"
    Public Const GlobalsFieldsPersonID As String = "PersonID"
    ''' <summary>
    ''' Both names hold "PersonID", so they point to the same column in whichever table they are
    ''' used on.
    ''' </summary>
    Public Const GlobalsFieldsPersonIdInList As String = "PersonID"
    Public Const GlobalsFieldsPersonCount As String = "PersonCount"
End Class

''' <summary>
''' The monthly charge form's setting keys, window keys and texts.
''' </summary>
Friend NotInheritable Class SoftSettings
    Public Const RegistryKeyAddress As String = Config.RootSubKey
    Public Const RegistryMaximized As String = "optMohasebeSharjMahane"
    ''' <summary>
    ''' The maximized marker is the text "Maximized". A normal size goes through
    ''' RegistrySizeMakValue, for example "800,600".
    ''' </summary>
    Public Const RegistryMaximizedValue As String = "Maximized"
    Public Const RegistrySizeMakValue As String = "{0},{1}"
    Public Const RegistryRecurringDuesInsert As String = "RecurringDuesInsertMaximized"
    Public Const ShowAutoFilterRow As String = "MonthlyChargeShowAutoFilterRow"
    Public Const CalendarType As String = Core.Access.Settings.LocalizationOptions.CalendarType
    Public Const CalculationPeriodType As String = "UseQuarterForMonthlyCharges"
    Public Const MonthlyPaymentRegisterDay As String = "SharjRegisterDay"
    Public Const OnlinePayment As String = "MonthlyChargeAutoPay"
    Public Const AutoPayCondition As String = "MonthlyChargeAutoPayCondition"
    ''' <summary>
    ''' These are the two text values of AutoPayCondition: "Full" and "Credit".
    ''' </summary>
    Public Const AutoPayCondition_AutoPayInFullPayment As String = "Full"
    Public Const AutoPayCondition_AutoPayByUserCreditAmount As String = "Credit"
    Public Const SendSmsAfterInsertNewItem As String = "MonthlyChargeSendSMS"
    Public Const CheckRecurringAccountsVersion As String = "CheckRecurringCosts"
    Public Const CheckRecurringDuesVersion As String = "CheckRecurringDues"
    Public Const RecurringMessageText As String = "وجوه مکرری برای امروز تعریف شده است. آیا آنها را ثبت می کنید؟"
    Public Const RecurringMessageCaption As String = "هزینه های مکرر"
    Public Const RecurringMessageTitle As String = "وجوه مکرر"
    Public Const PleaseWaitText As String = "لطفا صبر کنید"
    Public Const ProgressFormCaption As String = "محاسبه شارژ"
    Public Const ProgressMessages_PleaseWaitForSubmitting As String = "در حال ثبت شارژ"
    Public Const PopUpTitle As String = "محاسبه شارژ"
    Public Const Exception_Message As String = Core.MyError_ExceptionMsg
    Public Const ExceptionTitle As String = msg.Title_Error
    Public Const ChargeCalculation_NoAreasForCalculation As String = "واحدی برای محاسبه شارژ نیست"
    Public Const ChargeCalculation_NoRowsToCalculate As String = "ابتدا شارژ را محاسبه کنید"
    ''' <summary>
    ''' The trailing vbCrLf lets the changed units follow, one per line, after the heading.
    ''' </summary>
    Public Const ChargeCalculation_UnitUnderCalculationChanged As String = "ساکنین این واحدها پس از محاسبه تغییر کرده اند:" & vbCrLf
    Public Const MessageBoxTypeWarnings As String = R.Warning
    Public Const ShowFreeTrialInsertLimit As String = "محدوديت ثبت نسخه آزمایشی به 50 ركورد وجوه میباشد."
    Public Const ShowFreeTrialInsertLimitCaption As String = "اطلاعیه"
    Public Const SaveCharge_AreYouSure As String = "شارژ محاسبه شده ثبت شود؟"
    Public Const SaveChargeCaption As String = "ثبت شارژ"
    ''' <summary>
    ''' Monthes is a single space, used as a separator.
    ''' </summary>
    Public Const Monthes As String = " "
    Public Const ChargeFormlySubmittedMessage As String = "شارژ {0} {1} ثبت شد"
    Public Const Online_AutoPay_Faktor_Charge As String = "پرداخت خودکار شارژ از اعتبار"
    Public Const ChargeQuestion_FormlySubmittedOnlinePayment_AndFamousOnlinePayment As String = "{0} شارژ به طور کامل از اعتبار پرداخت شد"
    Public Const ChargeQuestion_FormlySubmittedOnlinePayment_AndDefamousOnlinePayment As String = "{0} شارژ از اعتبار پرداخت شد"
    ''' <summary>
    ''' The per-group header takes three arguments and the all-groups one takes two, so they cannot
    ''' be swapped without changing the arguments.
    ''' </summary>
    Public Const CalculateChargeReportHeader As String = "شارژ {0} - {1} {2}"
    Public Const CalculateChargeReportHeaderAllGroups As String = "شارژ {0} {1}"
End Class

Partial Class optMohasebeSharjMahane
    ''' <summary>
    ''' The persons the grid's person column shows by name.
    ''' </summary>
    Private ReadOnly Property gPersons As DataTable
        Get
            ' Name is aliased as GroupName, so a column bound to GroupName shows the person's
            ' name. Rows are ordered by ID only, and a new table is queried on every Get.
            Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT ID AS Id, Name AS GroupName FROM Persons ORDER BY ID")
        End Get
    End Property
End Class
