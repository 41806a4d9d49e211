' The names the costs forms (the costs workspace, a cost's add, payment and division, the
' projects and the recurring costs) use under their own holders and that none of them declares.

Partial Class optProjectsAdd
    ''' <summary>
    ''' SAVE_ERROR_MESSAGE takes two arguments: {0} is the operation that failed and {1} comes after
    ''' the colon. For example, String.Format(SAVE_ERROR_MESSAGE, SAVE, ex.Message) puts SAVE before
    ''' "انجام نشد:" and the exception's message after it.
    ''' </summary>
    Private Const SAVE As String = "ذخیره"
    Private Const SAVE_ERROR As String = "خطا در ذخیره"
    Private Const SAVE_ERROR_MESSAGE As String = "{0} انجام نشد: {1}"
End Class

''' <summary>
''' A Friend Module's members are reachable unqualified anywhere in the assembly. That is how
''' KashGeneral.GetConractors and AppGlobals.ContractorsTable both return Contractors without naming
''' the module.
''' </summary>
Friend Module CostsNames

    ''' <summary>
    ''' The persons a cost can be paid to (every person but the program's users), under the
    ''' names the contractor lookups read.
    ''' </summary>
    Public ReadOnly Property Contractors As DataTable
        Get
            ' The query runs on every Get, so each read is a new round trip and a new DataTable.
            ' IFNULL(UserName, '') = '' treats a NULL user name and an empty one alike, so only
            ' persons with neither are listed. Name is returned under three aliases so lookups
            ' bound to Name, Text or PersonName all read the same column. Ordering by Name and
            ' then ID keeps persons with the same name in a fixed order.
            Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT ID, Name, Name AS Text, Name AS PersonName, PersonCode AS Code FROM Persons WHERE IFNULL(UserName, '') = '' ORDER BY Name, ID")
        End Get
    End Property

End Module

Partial Friend NotInheritable Class KashGeneral
    ''' <summary>
    ''' Returns the module's property, so each call runs the contractors query again and returns a
    ''' fresh table.
    ''' </summary>
    Public Shared Function GetConractors() As DataTable
        Return Contractors
    End Function
End Class

''' <summary>
''' The recurring costs manager's column and the place it keeps its window's size, beside the
''' insert form's (My.Language).
''' </summary>
Friend NotInheritable Class KashConsts
    Public Const CL_Cost_CostKindId As String = "CostKindId"
    ''' <summary>
    ''' These are Const aliases of My.Language's constants. Their values are fixed when the code
    ''' compiles, so the right-hand sides must stay constant expressions.
    ''' </summary>
    Public Const KashReg As String = My.Language.CurrentUserRegPath
    Public Const KashReg_ShowSearchBar As String = My.Language.DefaultFilterMode
    Public Const KashReg_ShowSearchBar_True As String = My.Language.ActiveFilterMode
    Public Const KashReg_DetailWindowState As String = My.Language.optReccuringCostsFormSize
    ''' <summary>
    ''' The MAX and NORMAL values are the same My.Language constants that optHazineha and StringsEng
    ''' use for their own window sizes.
    ''' </summary>
    Public Const KashReg_DetailWindowState_MAX As String = My.Language.Maximize
    Public Const KashReg_DetailWindowState_NORMAL As String = My.Language.SizeFormat
End Class

Partial Class optCostRelatedAssets
    Private Const ProgramName As String = "زنریکس"
    Private Const invalidConnection As String = "خواندن دارایی‌های هزینه"
    Private Const registrySubKey As String = My.Language.CurrentUserRegPath
    Private Const WSMaximized As String = My.Language.Maximize
    ''' <summary>
    ''' wsbase and wsbase_end are a pair: a text wrapped as wsbase &amp; x &amp; wsbase_end comes
    ''' out as "(x)".
    ''' </summary>
    Private Const wsbase As String = "("
    Private Const wsbase_end As String = ")"

    Private NotInheritable Class messages
        ''' <summary>
        ''' This is StringList.ErrorOccuredOn, "خطا در {0}", a line break, then "{1}". For example,
        ''' String.Format(msg_DBGeneralError, invalidConnection, ex.Message) puts the operation's
        ''' text on the first line and the exception's message on the second.
        ''' </summary>
        Public Const msg_DBGeneralError As String = StringList.ErrorOccuredOn
    End Class
End Class

Partial Class optCostRelatedDues
    ''' <summary>
    ''' ProjectName holds My.Language.CurrentUserRegPath, the same value as KashConsts.KashReg,
    ''' optCostRelatedAssets.registrySubKey and StringsEng.MAIN_SETTINGS_KEY. Go by the value, not
    ''' the name.
    ''' </summary>
    Private Const ProjectName As String = My.Language.CurrentUserRegPath
    Private Const CaptionText As String = msg.Title_Error
End Class

''' <summary>
''' The projects form's texts, setting key and the place it keeps its window's size.
''' </summary>
Friend NotInheritable Class StringsEng
    Public Const MSG_ERROR_HEADER_WORDING As String = msg.Title_Error
    ''' <summary>
    ''' This is a two-line format: {0} on the first line and {1} after vbCrLf.
    ''' </summary>
    Public Const MSG_ERROR_BODY As String = "{0}" & vbCrLf & "{1}"
    Public Const MSG_SAVE_CHANGES_QUERY As String = "تغییرات ذخیره شوند؟"
    Public Const MSG_SAVED_SUCCESSFULLY As String = "تغییرات ذخیره شدند."
    Public Const MSG_SUCCESS As String = "ذخیره"
    Public Const PROJECT_LIST_PRINTING_HEADER As String = "فهرست پروژه‌ها"
    ''' <summary>
    ''' Takes two arguments: {0} is the project and {1} goes inside the parentheses after "تصویب".
    ''' </summary>
    Public Const PROJECT_EXPENSES_PRINTING_HEADER As String = "هزینه‌های پروژه {0} (تصویب {1})"
    Public Const PROJECT_VALIDATION_NAME As String = "نام پروژه الزامی است"
    Public Const PROJECT_VALIDATION_CONFIRMED_DATE As String = "تاریخ تصویب الزامی است"
    Public Const PROJECT_VALIDATION_BUDGET As String = "بودجه الزامی است"
    Public Const PROJECT_DELETION_RESTRICTION As String = "پروژه‌ای که هزینه دارد حذف نمی‌شود."
    ''' <summary>
    ''' The key is plain text local to the projects form. The value it is set to comes from
    ''' My.Language.ActiveFilterMode, which is also KashConsts.KashReg_ShowSearchBar_True.
    ''' </summary>
    Public Const PROJECT_SHOW_FIND_PANEL_KEY As String = "optProjects_ShowAutoFilterRow"
    Public Const FORM_SHOW_FIND_PANEL_VALUE As String = My.Language.ActiveFilterMode
    Public Const MAIN_SETTINGS_KEY As String = My.Language.CurrentUserRegPath
    Public Const FORM_MAXIMIZED_STATUS_VALUE As String = My.Language.Maximize
    Public Const FORMAT_WIDTH_HEIGHT_CYCLE As String = My.Language.SizeFormat
End Class

Partial Class optHazinehAddPaymentMulti
    ''' <summary>
    ''' The setting looked up is the string value, not the constant's name. For example,
    ''' AUTOSAVE_SETTING reads the key "AccountRequiredForCostPayment".
    ''' </summary>
    Private Const REFERENCE_NO_REQUIRED_SETTING As String = "ReferenceNoRequiredForCostPayment"
    Private Const AUTO_CAL_COSTS_SETTING As String = "AutoCalcCostsPayment"
    Private Const AUTOSAVE_SETTING As String = "AccountRequiredForCostPayment"
    Private Const COSTS_REDUCATION_USING_KARMOZD As String = "CostsReductionUsingKarmozd"
    Private Const COSTS_PAYMENT_EXCEPTION_OPTION As String = "مصرف چک از پرداخت بیشتر است"
    Private Const RESOURCE_HELPER_FORMAT_EXCEPTION_MESSAGE As String = "پرداخت هزینه‌ها"
    ''' <summary>
    ''' The title aliases msg.Title_Error, like most error captions in this file. Changing that one
    ''' constant retitles all of them.
    ''' </summary>
    Private Const RESOURCE_HELPER_FORMAT_EXCEPTION_TITLE As String = msg.Title_Error

    Private NotInheritable Class SettingsManager
        Public Shared ReadOnly Property DBUserID As Integer
            Get
                ' Nothing is cached here. Each read returns A.k.UserId as it is at that moment.
                Return A.k.UserId
            End Get
        End Property
    End Class
End Class

Partial Class optHazinehDevideByParameter
    Private NotInheritable Class BaseObjects
        Public NotInheritable Class MessageCaption
            Public Const Checking As String = "بررسی"
        End Class
    End Class
End Class

Partial Friend NotInheritable Class [Lib]
    ''' <summary>
    ''' Every person's name by id, for the lookups of a unit's payer.
    ''' </summary>
    Public Shared ReadOnly Property PersonNames As DataTable
        Get
            ' Unlike Contractors, there is no UserName filter, so the program's users are listed
            ' too. ID and Name are renamed to Id and FullName for the lookups. A new table is
            ' queried on every Get.
            Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT ID AS Id, Name AS FullName FROM Persons ORDER BY Name, ID")
        End Get
    End Property
End Class

''' <summary>
''' The texts and setting keys of the division of a cost by usage. Its load reads back the keys its
''' save writes: the dues kind per cost kind, the way, the coefficient and the rounding.
''' </summary>
Partial Friend NotInheritable Class Language
    Public NotInheritable Class Dues
        Public Const FormTitle As String = "بدهی‌ها"
        ''' <summary>
        ''' The 50 in this text is part of the message only. Changing a count limit does not change
        ''' this wording.
        ''' </summary>
        Public Const LimitDemoCountFullFilled As String = "در نسخه آزمایشی بیش از ۵۰ بدهی ثبت نمی‌شود."
        Public Const GeneratedByCost As String = "تقسیم هزینه بر اساس مصرف"
        Public Const PaymentByCreditOnGeneratingDues As String = "پرداخت از بستانکاری هنگام تقسیم هزینه"
    End Class

    Public NotInheritable Class CostsAndPayments
        Public Const FormTitle As String = "تقسیم هزینه"
        Public Const NeedSelectCostKind As String = "نوع بدهی را انتخاب کنید."
        Public Const WantGenerateDues As String = "بدهی واحدها از این هزینه ساخته شود؟"
        Public Const NoDueGeneratedByCost As String = "هیچ بدهی ساخته نشد."
        Public Const AdditionalTitleWithUnitNumber As String = "واحد {0}"
        Public Const AdditionalTitleWithConsumeCounter As String = "مصرف {0}"
        Public Const AdditionalTitleWithConsumeCounterAndUnitNumber As String = "مصرف {0} واحد {1}"
        ''' <summary>
        ''' Holds the English key "Group", not a Persian text. A saved value is found only while
        ''' this string stays the same.
        ''' </summary>
        Public Const DueKindOfExpenseKind As String = "Group"

        Public NotInheritable Class CostOperation
            Public Const AutoPayByCreditWithAllCredit As String = "{0} بدهی از بستانکاری {1} به‌طور کامل پرداخت شد."
            Public Const AutoPayByCreditWithPartialCredit As String = "{0} بدهی از بستانکاری {1} پرداخت شد."
            Public Const ReportTitleDividableByUsage As String = "تقسیم هزینه {0} بر اساس مصرف"
            ''' <summary>
            ''' The arguments come in reverse text order: {1} is placed before {0}. For example,
            ''' String.Format(x, "G1", "Water") gives "تقسیم هزینه Water بر اساس مصرف - G1".
            ''' </summary>
            Public Const ReportTitleDividableByUsagePerGroup As String = "تقسیم هزینه {1} بر اساس مصرف - {0}"
        End Class
    End Class

    Public NotInheritable Class MessageBoxes
        Public Const InfoTitle As String = "پیام"
        Public Const ErrorTitle As String = msg.Title_Error
        Public Const ExceptionText As String = "عملیات انجام نشد."
        Public Const ExceptionTextFormat As String = "{0}" & vbCrLf & "{1}"
    End Class

    ''' <summary>
    ''' Farsi is a Const of the Core.Language enum, so Language.Farsi can be used where a constant
    ''' expression is needed, such as a Case label or an optional parameter's default.
    ''' </summary>
    Public Const Farsi As Core.Language = Core.Language.Farsi

    Public NotInheritable Class Settings
        ''' <summary>
        ''' These keys are control names (cmbExp, txtDueCoeff, txtRoundAmount). Renaming a key
        ''' leaves values saved under the old text unread.
        ''' </summary>
        Public Const Info_CostRecentDevideHow As String = "cmbExp"
        Public Const Info_CostRecentDevideCof As String = "txtDueCoeff"
        Public Const Info_CostRecentDevideRoundValue As String = "txtRoundAmount"
    End Class
End Class

Partial Friend NotInheritable Class AppGlobals
    Public Shared ReadOnly Property ContractorsTable As DataTable
        Get
            ' This is the same query as KashGeneral.GetConractors. Each call gets its own fresh
            ' table.
            Return Contractors
        End Get
    End Property
End Class

Partial Class optUnitExpenseUsageHistory
    Private Const str_CostsAndPayments As String = "هزینه‌ها"
    Private Const str_MainData As String = "کارکرد کنتور واحدها"
    ''' <summary>
    ''' This aliases StringList.ErrorOccuredOn, so it takes the operation as {0} and the message as
    ''' {1} on the next line.
    ''' </summary>
    Private Const str_ErrorInLoadingX As String = StringList.ErrorOccuredOn
    Private Const str_SaveAndAdd As String = "ذخیره"
    Private Const str_SaveSuccessfuly As String = "کارکرد کنتورها ذخیره شد."
    Private Const str_DeleteData As String = "حذف"
    Private Const str_DoYouWantDeleteCounterAndUsageValue As String = "کارکرد کنتور واحدها در این دوره حذف شود؟"
End Class

Partial Class optGrantedLoanTahatorWithCost
    Private Const cap_Warning As String = R.Warning
    Private Const cap_Error As String = msg.Title_Error
    Private Const cap_General As String = "زنریکس"

    Private NotInheritable Class Captions
        ''' <summary>
        ''' "سابق" is the same text as mngRecurringDues.BaseDfs and optDues.personFilter. optDues
        ''' passes that text to GetPersonsWithUnits as the persons filter.
        ''' </summary>
        Public Const fullname As String = "سابق"
        Public Const lblError As String = "{0}" & vbCrLf & "{1}"
    End Class

    ''' <summary>
    ''' The texts of the barter; two are the refusals GrantedLoans.Barter throws.
    ''' </summary>
    Private NotInheritable Class Messages
        Public Const noOpenGrantedLoan As String = "این شخص وام باز ندارد."
        ''' <summary>
        ''' These two Consts are bound to GrantedLoans.MoreThanCostRemain and MoreThanLoanRemain, so
        ''' they always equal the text of those two refusals. The label texts below are separate
        ''' strings and do not have to match them.
        ''' </summary>
        Public Const ErrorInVoghoo As String = Core.Access.GrantedLoans.MoreThanCostRemain
        Public Const operatoins_CheckOustandingTahator As String = Core.Access.GrantedLoans.MoreThanLoanRemain
        Public Const LabelLoanAmountNotBiggerThanVoghooKharjDaryafti As String = "مبلغ تهاتر نباید از مانده هزینه بیشتر باشد."
        Public Const LabelLoanAmounIsGreater As String = "مبلغ تهاتر نباید از مانده وام بیشتر باشد."
    End Class
End Class

Partial Class optHazinehAddPayment
    ''' <summary>
    ''' Each form instance starts with False.
    ''' </summary>
    Private flgSubmit As Boolean = False
End Class

''' <summary>
''' The costs workspace's texts, setting keys, registry names and the columns of its costs and of
''' the voucher it prints.
''' </summary>
Partial Class optHazineha
    ''' <summary>
    ''' Shadows hides the member named Enter that the form inherits. Inside this class, Enter
    ''' therefore means the vbCrLf text.
    ''' </summary>
    Private Shadows Const Enter As String = vbCrLf
    Private Const tMsg_Error As String = "{0}" & vbCrLf & "{1}"
    Private Const tID As String = "ID"
    Private Const tSeparator_1_1 As String = "/"
    Private Const tDateRanges_AllDays As String = "همه"
    Private Const CostsListPeriod As String = "DaramadHazineh"
    ''' <summary>
    ''' Go by the values: LastSixMonths is the key "DaramadHazineh_Period", beside CostsListPeriod's
    ''' "DaramadHazineh".
    ''' </summary>
    Private Const LastSixMonths As String = "DaramadHazineh_Period"
    Private Const ShowFilterRow As String = "optHazineha_ShowAutoFilterRow"
    Private Const ShowSystematics As String = "optHazineha_ShowSystematics"
    ''' <summary>
    ''' This is ReadOnly rather than Const because a method call cannot be a constant. It is read
    ''' once per form instance, and it makes the same call as Constants.WinShowAutoFilterRowsDefVal,
    ''' so both hold one value.
    ''' </summary>
    Private ReadOnly SNo As String = A.i.hh(14568)
    Private Const SysLanguage As String = "SysLanguage"
    Private Const ReportsDir As String = "ResidHazinehReportFile"
    ''' <summary>
    ''' The value ends in the directory separator, so a file name such as DocsIcon can be appended
    ''' by plain concatenation. It is fixed when the instance is built.
    ''' </summary>
    Private ReadOnly buildingDir As String = A.k.ProgramFolder & IO.Path.DirectorySeparatorChar
    Private Const DocsIcon As String = "DocsIcon.png"
    Private Const SubKeyName As String = "Software\SAP\Settings"
    Private Const FormSearchSize As String = "ReportWinState"
    Private Const FormSearchDefaultSize As String = My.Language.Maximize
    Private Const FormRecurringCostSize As String = My.Language.optRecurringCostsInsertFormSize
    Private Const MarkX As String = My.Language.VirgoolSplitter
    ''' <summary>
    ''' The Marks texts carry their own spaces, so they join by concatenation. For example, "1000"
    ''' &amp; Marks5 gives "1000 ریال", and Marks11 &amp; name needs no added space.
    ''' </summary>
    Private Const Marks5 As String = " ریال"
    Private Const Marks6 As String = " - "
    Private Const Marks8 As String = " شماره: "
    Private Const Marks9 As String = " از حساب: "
    Private Const Marks10 As String = " چک: "
    Private Const Marks11 As String = "نام: "
    Private Const Marks12 As String = "کد ملی: "
    Private Const Marks13 As String = "کد اقتصادی: "
    Private Const Marks14 As String = " نشانی: "

    Private NotInheritable Class Messages
        Public Const Message6 As String = "عملیات انجام نشد."
        Public Const MessageTitle1 As String = msg.Title_Error
        Public Const Message20 As String = "هزینه سیستمی حذف نمی‌شود."
        Public Const QuestionMessage10 As String = "هزینه حذف شود؟"
        Public Const Message73 As String = "این هزینه از انتقال بین حساب‌ها است و حذف نمی‌شود."
        Public Const Question33 As String = "این هزینه در شارژ واحدها آمده است. باز هم حذف شود؟"
        ''' <summary>
        ''' Message27 and Message29 are the two halves of one sentence. The loan number goes between
        ''' them: Message27 &amp; number &amp; Message29.
        ''' </summary>
        Public Const Message27 As String = "این هزینه با وام شماره "
        Public Const Message29 As String = " تهاتر شده است و حذف نمی‌شود."
        Public Const Message30 As String = "تاریخ هزینه الزامی است"
        Public Const Message24 As String = "مبلغ هزینه الزامی است"
        Public Const Message74 As String = "تغییرات ذخیره شدند."
    End Class

    Private NotInheritable Class Captions
        Public Const Caption6 As String = "حذف هزینه"
        Public Const Caption13 As String = msg.Title_Error
        Public Const Caption14 As String = "ذخیره"
        ''' <summary>
        ''' Unlike the Persian captions around it, this is an English key-like text.
        ''' </summary>
        Public Const Caption15 As String = "ResidHazinehSystemCaption"
    End Class

    ''' <summary>
    ''' The columns of the costs list (CostsAndPayments.GetCosts) that a save reads back.
    ''' </summary>
    Private NotInheritable Class CostFields
        ''' <summary>
        ''' These must match the costs list's column names exactly, including case: for example
        ''' "ExpID", not "ExpId".
        ''' </summary>
        Public Const ExpId As String = "ExpID"
        Public Const Amount As String = "Amount"
        Public Const CostDate As String = "CostDate"
        Public Const GroupId As String = "GroupId"
        Public Const CostKindId As String = "CostKindId"
        Public Const Comment As String = "Comment"
        Public Const StartDate As String = "StartDate"
        Public Const FinishDate As String = "FinishDate"
        Public Const GroupUsage As String = "GroupUsage"
    End Class

    ''' <summary>
    ''' The columns of the voucher's data (Reports.ResidHazinehhaDataSet) under the names the
    ''' workspace gives them.
    ''' </summary>
    Private NotInheritable Class ReportResidHazineha
        ''' <summary>
        ''' Go by the values, not the constant names. For example, PaymentValue is
        ''' "transsalaryamount" and RemainValue is "totaldiscountamount". Renaming a column on
        ''' either side breaks the voucher's binding.
        ''' </summary>
        Public Const ExpId As String = "expenseID"
        Public Const Contractor As String = "PaydTo"
        Public Const Icon As String = "Logo"
        Public Const System As String = "LogoTitle"
        Public Const PageTitle As String = "PageTitle"
        Public Const YearMonth As String = "CreateDate"
        Public Const ExpenseKind As String = "ExpenseKind"
        Public Const Value As String = "CostTotalAmount"
        Public Const ValueHReadable As String = "totalAmount"
        Public Const PaidValue As String = "CostsSumAmount"
        Public Const Comment As String = "CostDescription"
        Public Const PaymentValue As String = "transsalaryamount"
        Public Const RemainValue As String = "totaldiscountamount"
        Public Const PaymentDate As String = "CostPayCreateDate"
        Public Const PaymentMethod As String = "PayMethod"
        Public Const ReportDate As String = "costtext"
    End Class
End Class
