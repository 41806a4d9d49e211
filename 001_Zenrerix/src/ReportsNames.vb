Imports Zenrerix.Core

' The names the report forms (the balance, statements, debtors and creditors, dues, charge list,
' costs, transactions, virtual accounts, logs, residents and rents reports), the bills and
' PrintReports use under their own holders and that none of them declares: their texts, setting
' keys, registry names and column names. The error box (its format, what failed and its caption)
' is the program's own, A.i.hh(1811), A.i.hh(1922) and A.i.hh(1927), under each file's names for it.

''' <summary>
''' The receipt's settings (InformationResources.GetResourceValue) are the program's settings.
''' </summary>
Friend NotInheritable Class InformationResources
    Public Shared Function GetResourceValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Class PrintReports
    ''' <summary>
    ''' The word the receipt prints for how a sum was paid.
    ''' </summary>
    Private Shared Function PayTypeStr(ByVal type As PaymentTypes) As String
        Select Case type
            Case PaymentTypes.Cash : Return "نقدی"
            Case PaymentTypes.Cheque : Return "چک"
            Case PaymentTypes.Card : Return "کارت به کارت"
            Case PaymentTypes.Pos : Return "کارتخوان"
            Case PaymentTypes.Banking : Return "واریز بانکی"
            Case PaymentTypes.Reparation : Return "جبران خسارت"
            Case PaymentTypes.PlaceDamageExpense : Return "هزینه خسارت مکان"
            Case Else : Return "هدیه"
        End Select
    End Function
End Class

Namespace Core.Access
    ''' <summary>
    ''' The settings the costs report reads for its header: the company's name and the logo beside
    ''' the program, and whether a report layout of the user's own (LogoReportName) replaces the
    ''' program's. A setting not stored reads as UserSettingFileName, which is no yes.
    ''' </summary>
    Partial Public Class Settings
        Public Const CompanyName As String = "CompanyName"
        Public Const LogoName As String = "logo.png"
        Public Const UseLogoInReports As String = "UseLogoInReports"
        Public Const LogoReportName As String = "LogoReportName"
        Public Const UserSettingFileName As String = ""
        Public Shared ReadOnly SettingValue_Yes As String = A.i.hh(14471)
    End Class
End Namespace

''' <summary>
''' The costs report: the columns of CostReport (cNameOf) and of the form's own expense table
''' (DataTable1, which the expense list's DataSet repeats), its header's texts, its setting keys
''' and the values they hold. A calendar not stored is the Persian one, under which the last from
''' date is kept.
''' </summary>
Partial Public Class rptHazineh
    Private NotInheritable Class cNameOf
        Public Const Id As String = "آی_دی"
        Public Const CostId As String = "CostId"
        Public Const CostCode As String = "CostCode"
        Public Const CostDate As String = "CostDate"
        Public Const CostTitle As String = "CostTitle"
        Public Const CostKind As String = "CostKind"
        Public Const ContractorId As String = "ContractorId"
        Public Const Receiver As String = "Receiver"
        Public Const CostAmount As String = "CostAmount"
        Public Const CostRemain As String = "CostRemain"
        Public Const ChequeNo As String = "ChequeNo"
        Public Const ChequeDate As String = "ChequeDate"
        Public Const PersonName As String = ""
    End Class
    Private Const InsertIModifyUserField As String = "InsertIModifyUser"

    Private Const RepositoryTableName As String = "DataTable1"
    Private Const rptHazinehDataSetSub1Name As String = RepositoryTableName
    Private Const rptHazinehDataSetSub1CostTitle As String = "نام_هزینه"
    Private Const rptHazinehDataSetSub1CostAmount As String = "مقدار_هزینه"
    Private Const rptHazinehDataSetSub1CostDate As String = "تاریخ_هزینه"
    Private Const rptHazinehDataSetSub1ContractorName As String = "قرارداد"
    Private Const rptHazinehDataSetSub1CostCode As String = "از_تاریخ"
    Private Const rptHazinehDataSetSub1CostKind As String = "تا_تاریخ"
    Private Const rptHazinehDataSetSub1CostFollowUp As String = "مشخصه_هزینه"
    Private Const rptHazinehDataSetSub1Id As String = "آی_دی"
    Private Const rptHazinehDataSetSub1InsertIModify As String = "استفاده_کننده"
    Private Const rptHazinehDataSetSub1CostRemain As String = "پرداخت_نشده"
    Private Const rptHazinehDataSetSub1Receiver As String = "تاریخ_پرداخت"
    Private Const rptHazinehDataSetSub1ChequeDate As String = "زمان_سررسید"
    Private Const rptHazinehDataSetSub1ChequeNo As String = "زمان_پرداخت"

    Private Const rptListHazinehDataSetTableName As String = "ListHazineh"
    Private Const rptHazinehDataSetCampanyName As String = "CompanyName"
    Private Const rptHazinehDataSetParameters As String = "Parameters"
    Private Const rptHazinehDataSetIcon As String = "Icon"
    Private Const rptHazinehDataSetPaidFrom As String = "PaidFrom"

    Private Const strPaidHazineh As String = "پرداختها"
    Private Const strChequeHazineh As String = "چکهای تأمین شده"
    Private Const strDisHonoredCheques As String = "چکهای واخواست"
    Private Const strHasFactorCosts As String = "دارای صورتحساب"
    Private Const strInvoiceCost As String = "بیعانه"
    Private Const rptHazinehParamPeriod As String = " از تاریخ {0} تا تاریخ {1}"
    Private Const rptHazinehParamPeriod2 As String = " تا تاریخ {0}"
    Private Const rptHazinehParamPaidStatus As String = " وضعیت پرداخت: "
    Private Const rptHazinehParamPaidSeperator As String = "، "
    Private Const rptHazinehParamSearchGroup As String = "بخش: "
    Private Const rptHazinehParamAccountName As String = "حساب: "
    Private Const rptHazinehParamCostKind As String = "نوع هزینه: "
    Private Const rptHazinehParamContractorFilter As String = "طرف حساب: "
    Private ReadOnly rsglbErrorGetRecords As String = A.i.hh(1811)
    Private ReadOnly rsglbDailyCost As String = A.i.hh(1922)
    Private ReadOnly rsglbErrGEeneralCaptin As String = A.i.hh(1927)

    Private Shared g_ContractorsList As DataTable

    Private NotInheritable Class SysDirSetting
        Public Const SystemDirectory As String = "Reports"
    End Class

    Private NotInheritable Class eparam
        Public Shared ReadOnly Separator As String = IO.Path.DirectorySeparatorChar
    End Class

    Private NotInheritable Class DBKey
        Public Const ShowAutoFilterRow As String = "rptHazineh_ShowAutoFilterRow"
        Public Const ChequeDate As String = "rptHazineh_ChequeDate"
        Public Const ChequeDateType As String = "rptHazineh_ChequeDateType"
        Public Const UseCostDuration As String = "rptHazineh_UseCostDuration"
        Public Const WithTopGroup As String = "rptHazineh_WithTopGroup"
        Public Const WithSubGroup As String = "rptHazineh_WithSubGroup"
        Public Const GroupBy As String = "rptHazineh_GroupBy"
        Public Const CostGroupBy As String = "rptHazineh_CostGroupBy"
        Public Const CostShowID As String = "rptHazineh_CostShowID"
        Public Const RememberLastDate As String = "rptHazineh_RememberLastDate"
        Public Const LastCostDateFrom As String = "rptHazineh_LastCostDateFrom"
    End Class
    Private Const CostLastFromDateSetting As String = DBKey.LastCostDateFrom
    Private Const SearchCalender As String = "SearchCalender"
    Private Const PersianCalenderSetting As String = "Persian"
    Private Const FeaturesSettingsFileName As String = PersianCalenderSetting

    Private NotInheritable Class FilterRowValue
        Public Const Hidden As String = "0"
        Public Const Shown As String = "1"
    End Class

    ''' <summary>
    ''' Prepares the controls the settings leave: the contractors' names in the grid and the date
    ''' pickers of the periods chosen.
    ''' </summary>
    Private Sub PrepareControls()
        LoadContractorsLookup()
        cmbPeriod_SelectedIndexChanged(cmbPeriod, EventArgs.Empty)
        cmbPaidPeriod_SelectedIndexChanged(cmbPaidPeriod, EventArgs.Empty)
    End Sub
End Class

Partial Class rptUnitRents
    Private Const SoftRegSec As String = "SOFTWARE\Zenrerix"
End Class

''' <summary>
''' The residents' changes: the people the grid names (by name, as owners or tenants), the filter
''' row's setting and the place the window's size is kept.
''' </summary>
Partial Class rptResidenceChanges
    Private NotInheritable Class AutoFilterRowVisiblity
        Public Const Visible As String = "1"
        Public Const Hidden As String = "0"
    End Class

    Private NotInheritable Class DS_Settings
        Public Shared ReadOnly Property pSource_Persons As DataTable
            Get
                Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT p.ID, p.Name AS LastName, EXISTS (SELECT 1 FROM PersonUnit WHERE PersonID = p.ID AND IsOwner = 1) AS IsOwner, " &
                                             "EXISTS (SELECT 1 FROM PersonUnit WHERE PersonID = p.ID AND IsOwner = 0) AS IsTenant FROM Persons p ORDER BY p.Name")
            End Get
        End Property
    End Class

    Private Const personRelationsFilterRow As String = "rptResidenceChanges_ShowAutoFilterRow"
    Private Const cnFilterRowDefault As String = AutoFilterRowVisiblity.Hidden
    Private ReadOnly cnCapErr As String = A.i.hh(1927)
    Private Const rptResidenceChangesKey As String = Config.RootSubKey
    Private Const msgMaximized As String = "Maximized"
    Private Const msgWidthHeight As String = "{0},{1}"
End Class

Partial Class rptListCharge
    Private ReadOnly form_error As String = A.i.hh(1811)
    Private ReadOnly alert_error As String = A.i.hh(1922)
    Private ReadOnly alert As String = A.i.hh(1927)
    Private Const path As String = Config.RootSubKey
    Private Const mah As String = " ماه "
    Private Const sal As String = " سال "
End Class

''' <summary>
''' The accounts' transactions: its error box, the all-accounts item (account 0), the folder of
''' the report's logo and the words the print puts before the opening and closing balances.
''' </summary>
Partial Class rptTarakonesh
    Private NotInheritable Class resourceGeneral
        Public Shared ReadOnly MessageExceptionOKError As String = A.i.hh(1811)
    End Class

    Private NotInheritable Class resourceTransactions
        Public Const AllAccounts As Integer = 0
    End Class

    Private NotInheritable Class resourceTarakonesh
        Public Const StartingRecord As String = "مانده ابتدای دوره: "
        Public Const FinishingRecord As String = "مانده پایان دوره: "
    End Class

    Private Const ProgramName As String = "زنریکس"
    Private ReadOnly CaptionError As String = A.i.hh(1927)
    Private ReadOnly NRMDCompanyHomeFolder As String = A.k.ProgramFolder & IO.Path.DirectorySeparatorChar
End Class

''' <summary>
''' The accounts' turnover: the captions it passes for the transactions' table, the columns of
''' that table it sums (Inc, Dec and the balance Mandeh), its setting keys and their values, its
''' header's texts and the place the window's size is kept.
''' </summary>
Partial Class rptTarakoneshSummary
    Private Const lngPayDeduction As String = "Transactions"
    Private Const msgTarikh As String = "تاریخ"
    Private Const msgNumber As String = "شماره"
    Private Const msgMowzooh As String = "موضوع"
    Private Const msgDescription As String = "شرح"
    Private Const msgAmount As String = "مبلغ"
    Private Const msgPayed As String = "پرداخت"
    Private Const lngBed As String = "بدهکار"
    Private Const lngBestan As String = "بستانکار"
    Private Const msgAccount As String = "حساب"
    Private Const msgRemainTitle As String = "مانده"
    Private Const msgRemain As String = "Mandeh"
    Private Const msgBed As String = "Inc"
    Private Const msgBestan As String = "Dec"
    Private Const msgSum As String = "Sum"

    Private Const msgLastSelectedDate As String = "rptTarakoneshSummary_LastSelectedDate"
    Private Const msgLastSelectedChequeOrDocumentDateFilterEnabled As String = "rptTarakoneshSummary_ChequeDateFilterEnabled"
    Private Const msgLastSelectedChequeOrDocumentDateFilter As String = "rptTarakoneshSummary_ChequeDateFilter"
    Private Const msgLastSelectedDisabledAccountSetting As String = "rptTarakoneshSummary_WithDisabledAccounts"
    Private Const msgLastSelectedWithInternalTransactionSetting As String = "rptTarakoneshSummary_WithInternalTransaction"
    Private Const msgDocumentDate As String = "DocumentDate"
    Private Const msgChequeDueDate As String = "ChequeDueDate"

    Private ReadOnly msgErrorFormat As String = A.i.hh(1811)
    Private Const msgZenrerix As String = "زنریکس"
    Private Const msgInstanceName As String = "CompanyName"
    Private Const msgShowDisabledAccounts As String = " (بدون حساب‌های غیرفعال)"
    Private Const msgReportDateInterval As String = " از تاریخ {0} تا تاریخ {1}"
    Private Const msgFormWidthHeigh As String = Config.RootSubKey
    Private Const msgformSize As String = "rptTarakoneshSummary"
    Private Const msgformSizeMaximized As String = "Maximized"
    Private Const msgformSizeidthHeigh As String = "{0},{1}"
End Class

''' <summary>
''' The dues report: its texts, the sort orders its sort choices give the dues' rows, its setting
''' keys and values, the people its due-for column names, the logo beside the program and the
''' setting that would take the report's layout from a file.
''' </summary>
Partial Public Class rptDues
    Private NotInheritable Class SR
        Public Const PleaseWait As String = SoftSettings.PleaseWaitText
        Public Const DCategoryName_Due_Code As String = "DueKindAsText, Id"
        Public Const UnitNo_Due_Code As String = "UnitName, Id"
        Public Const PersonCode_Unit_Code_Due_Code As String = "PersonID, UnitName, Id"
        Public Const group_DCategoryName_Due_Code As String = "GroupID, DueKindAsText, Id"
        Public Const PersonCode_D_DCategoryName_Due_Code As String = "PersonID, DuesDate, DueKindAsText, Id"
        Public Const PersonCode_Due_Code As String = "PersonID, Id"
        Public Const group_Unitcode_due_code As String = "GroupID, UnitName, Id"
        Public Const DueFor_UnitNo_Code As String = "PersonNames, UnitName, Id"
        Public Const Cheque_status_not_selected As String = "ChequeStatusNotSelected"
        Public Const Setting_Key_Last_Type_Dues_Register_Grid_Show As String = "rptDues_ShowType"
        Public Const Value_Setting_Dues_Register_Grid_Period_Select As String = "Period"
        Public Const Setting_Key_Last_Period_Dues_Register_Grid_Show As String = "rptDues_LastPeriod"
        Public Const Setting_Key_ShowGridFilter As String = "rptDues_ShowGridFilter"
        Public Const Value_Setting_ShowGridFilter_Show As String = "Show"
        Public Const FormMaximized As String = "Maximized"
    End Class

    Private NotInheritable Class Lang
        Public Const Title_Information As String = "گزارش بدهی ها"
        Public Const Please_select_type_of_cheque As String = "نوع تاریخ چک را انتخاب کنید"
        Public Shared ReadOnly Message_Box_Error_Message_Format As String = A.i.hh(1811)
        Public Shared ReadOnly Report_Dues As String = A.i.hh(1922)
        Public Shared ReadOnly Title_Error As String = A.i.hh(1927)
    End Class

    Private NotInheritable Class Language
        Public Const AnalysingData As String = "در حال آماده سازی گزارش"
        Public Const Running As String = SoftSettings.PleaseWaitText
        Public Shared ReadOnly ErrLoadDetails As String = A.i.hh(1811)
        Public Const GroupOfUnits As String = " در بخش "
        Public Const DuesDate As String = " تاریخ: "
        Public Const [To] As String = "تا"
        Public Const PayStatus As String = " وضعیت پرداخت: "
        Public Const PaidDateText As String = " تاریخ پرداخت: "
    End Class

    Private Const FormRegKey As String = Config.RootSubKey
    Private Const RegKeyWindowState As String = "rptDues"
    Private ReadOnly PicturesAbsoluteFolder As String = A.k.ProgramFolder & IO.Path.DirectorySeparatorChar
    Private Const SettingsFileName As String = Core.Access.Settings.LogoName
    Private Const ReportSourceName As String = "rptDues_ReportSource"
    Private Const DefaultReportSource As String = "Program"
    Private Const DefaultStorageReport As String = "File"
    Private Const ReportKindName As String = "rptDues_ReportFile"
End Class

Partial Friend NotInheritable Class App
    ''' <summary>
    ''' The people a due can be for, by name (the dues report's due-for column).
    ''' </summary>
    Public Shared ReadOnly Property DuesForList As DataTable
        Get
            Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT ID, Name AS FullName FROM Persons ORDER BY Name")
        End Get
    End Property
End Class

Partial Class rptVirtualAccounts
    Private Const gstrReportSearchingText As String = "گزارش گیری"
    Private ReadOnly gstrMsgErrOccured As String = A.i.hh(1811)
    Private Const gstrMsgPleaseReportToDeveloper As String = "لطفا با واحد پشتیبانی در ارتباط بوده و خطا را گزارش نمایید."
    Private ReadOnly gstrMsgTitleError As String = A.i.hh(1927)
    Private Const gstrRegistryRoot As String = Config.RootSubKey
    Private Const gstrReportRangeSQLDateformat As String = " از تاریخ {0} تا تاریخ {1}"
End Class

Namespace Global
    ''' <summary>
    ''' The person's statement: its texts, the columns of its report's DataSet, its setting keys and
    ''' values, the logo beside the program and the setting that would take the report's layout
    ''' from a file.
    ''' </summary>
    Partial Friend NotInheritable Class Localization
        Public Const Info As String = "Info"
        Public Const ReportDetail As String = "ReportDetail"
        Public Const ID As String = "ID"
        Public Const Company As String = "Company"
        Public Const [Date] As String = "Date"
        Public Const ReportDate As String = "ReportDate"
        Public Const Total As String = "Total"
        Public Const Comment As String = "Comment"
        Public Const LogoImageColumn As String = "Logo"

        Public Const Message As String = Zenrerix.Language.MessageBoxes.InfoTitle
        Public Shared ReadOnly ExceptionMessage As String = Global.A.i.hh(1811)
        Public Const DisplayErrorMessage As String = " - "
        Public Const NoRowSelected As String = "هیچ شخصی انتخاب نشده است"
        Public Const PleaseWait As String = "لطفا صبر کنید: "
        Public Const PersonText As String = "سابق"
        Public Const Document As String = "سند"
        Public Const Reference As String = "مرجع"
        Public Const Unknown As String = "نامعلوم"
        Public Const Non As String = "هیچ"
        Public Const Legal As String = "حقوقی"
        Public Const Tenant As String = Zenrerix.StringList.Tenant
        Public Const SelectLimit As String = " - "
        Public Const Owner As String = "مالک "
        Public Const Client As String = "مستاجر "
        Public Const CommaAndSpace As String = "، "
        Public Const SemiColon As String = "؛ "
        Public Const OwnerUnit As String = " (مالک "
        Public Const ClientUnits As String = " ("
        Public Const ClientUnit As String = "مستاجر "
        Public Const ParanthesisClose As String = ")"
        Public Const PersonIDCardID As String = "{0}{1}"
        Public Const OperationForPerson As String = "گردش حساب "
        Public Const FromDateToDate As String = "از تاریخ {0} تا تاریخ {1}"
        Public Const Balance As String = "مانده"
        Public Const BalanceTotalDebt As String = "بدهکار: "
        Public Const BalanceTotalCredit As String = "بستانکار: "
        Public Const LockedAmount As String = "اعتبار قفل شده: "
        Public Const ReportNumberFormat As String = "N0"

        Public Const Org As String = Zenrerix.Core.Access.Settings.CompanyName
        Public Const Enable_Auto_Filter As String = "rptPerson_ShowAutoFilterRow"
        Public Const Search_StartDate As String = "rptPerson_RememberStartDate"
        Public Const PersonReport_StartDate As String = "rptPerson_StartDate"
        Public Const PersonReport_WithReceiptDetails As String = "rptPerson_WithReceiptDetails"
        Public Const PersonReport_WithPersonDetails As String = "rptPerson_WithPersonDetails"
        Public Const PersonFinancialReport_ShowBalanceBeforeInSummarySheet As String = "rptPerson_BalanceBeforeInSummary"
        Public Const PersonFinancialReport_IncludeLockedCreditBalance As String = "rptPerson_IncludeLockedCredit"
        Public Const FinancialReport_WithChequeDate As String = "rptPerson_WithChequeDate"
        Public Const FinancialReport_ChequeDateType As String = "rptPerson_ChequeDateType"
        Public Const DocumentDate As String = "DocumentDate"
        Public Const PayInSlipDate As String = "PayInSlipDate"

        Public Const ReportBackImage As String = Zenrerix.Core.Access.Settings.LogoName
        Public Const ReportPath As String = "rptPerson_ReportPath"
        Public Const DefaultReport As String = "Default"
        Public Const Custom As String = "Custom"
        Public Const DotREPX As String = ".repx"
    End Class
End Namespace

Partial Class rptPerson
    Private ReadOnly _LogoPath As String = A.k.ProgramFolder & IO.Path.DirectorySeparatorChar
End Class

''' <summary>
''' The persons' summary: its texts, its setting keys and the yes and no it stores (as the form
''' compares them), the column of the persons' ids and the place the window's size is kept. No
''' organization is chosen.
''' </summary>
Partial Class rptPersonsSummary
    Private NotInheritable Class StringsRes
        Public Const CommonWarning As String = "هیچ شخصی انتخاب نشده است"
        Public Shared ReadOnly CommonErrorGVar As String = A.i.hh(1811)
        Public Shared ReadOnly CommonError As String = A.i.hh(1922)
        Public Shared ReadOnly CommonErrorT As String = A.i.hh(1927)
        Public Const DialogCalculatingTitle As String = SoftSettings.PleaseWaitText
        Public Const DialogCalculatingDescription As String = "در حال محاسبه"
        Public Const CommonSpace As String = " "
        Public Const CommonFrom As String = "از"
        Public Const CommonTo As String = "تا"
        Public Const CommonList As String = "لیست"
        Public Const CommonComma As String = "،"
        Public Const ParseText116 As String = "بدهکاران"
    End Class

    Private NotInheritable Class ObjectPropertyNames
        Public Const PersonId As String = "PersonId"
        Public Const DuesAmount As String = "مبلغ بدهی"
    End Class

    Private NotInheritable Class SettingsRes
        Public Const DefaultOrganizationId As String = ""
        Public Const OnFormClosingConfirmation As String = "rptPersonsSummary_RememberDate"
        Public Const CustomerCreditLastTransactionDate As String = "rptPersonsSummary_LastDate"
        Public Const ShowFindPanelGrid As String = "rptPersonsSummary_ShowAutoFilterRow"
        Public Const CustomerCreditShowCustomerDetails As String = "rptPersonsSummary_ShowDetails"
        Public Const CustomerCreditShowOnlyDebitos As String = "rptPersonsSummary_OnlyDebtors"
        Public Const CustomerCreditShowChequeDataLabel As String = "rptPersonsSummary_WithChequeDate"
        Public Const CustomerCreditChequeDateType As String = "rptPersonsSummary_ChequeDateType"
    End Class

    Private NotInheritable Class ConstantVariables
        Public Const CheckBoxCheckedText As String = "بله"
        Public Const CheckBoxUnCheckedText As String = "خیر"
        Public Const ChequeDateTypementionDueDate As String = "DueDate"
        Public Const ChequeDateTypementionReceiptDate As String = "ReceiptDate"
        Public Const LastMonthDayText As String = "01"
    End Class

    Private Const RegistrySettings As String = Config.RootSubKey

    Private NotInheritable Class RegistryValueCase
        Public Const Full As String = "Maximized"
    End Class
End Class

''' <summary>
''' The units' debts: the connection under its name here, the report's titles for the units of
''' each state, the words the grid shows for whom a unit's debt is of (as UnitsDebitReport names
''' them), its setting keys, error box and the logo's folder.
''' </summary>
Partial Class rptBedehiVahedha
    Private ReadOnly LOC As OleDb.OleDbConnection = A.l.Connection
    Private ReadOnly ApplicationDataPath As String = A.k.ProgramFolder & IO.Path.DirectorySeparatorChar
    Private ReadOnly MessageErrorToolString As String = A.i.hh(1811)
    Private ReadOnly MessageErrorTitleString As String = A.i.hh(1927)
    Private Const NotTsafieShodeUnitsString As String = "واحدهای بدهکار"
    Private Const TsafieShodeUnitsString As String = "واحدهای تسویه شده"
    Private Const PositiveUnitsString As String = "واحدهای بستانکار"
    Private Const OwnerColumnString_Owner As String = "Owner"
    Private Const OwnerColumnString_Tenant As String = "Tenant"
    Private Const OwnerColumnString_OwnerWithoutTenant As String = "OwnerWithoutTenant"
    Private Const OwnerColumnString_OwnerFromTenant As String = "OwnerFromTenant"
    Private Const OwnerColumnStringDisplayed_Owner As String = StringList.Owner
    Private Const OwnerColumnStringDisplayed_Tenant As String = StringList.Tenant
    Private Const OwnerColumnStringDisplayed_OwnerWithoutTenant As String = "مالک (بدون مستاجر)"
    Private Const OwnerColumnStringDisplayed_OwnerFromTenant As String = "مالک (از مستاجر)"
    Private Const FormSizeSettingKey As String = "rptBedehiVahedha"
    Private Const ShowPoneNumberSettingKey As String = "UnitsDebitReportShowPhone"
    Private Const ShowOnlyResidentSettingKey As String = "UnitsDebitReportOnlyResidents"
    Private Const ShowDetailsSettingKey As String = "UnitsDebitReportShowDetails"
    Private Const ChargedUnitsReportDatePeriodSettingKey As String = "UnitsDebitReportJariTitle"
End Class

''' <summary>
''' A unit's dues: its error box, setting keys, the place the window's size is kept and the user
''' (RegistryHelper.UserProfilePath) its settings are stored under.
''' </summary>
Partial Class rptUnitDues
    Private NotInheritable Class My_Const
        Public Const cst_ReadErrorText As String = "خطا در خواندن اطلاعات"
        Public Const cst_Error As String = msg.Title_Error
    End Class

    Private Const cst_AlwaysShowFilterRow As String = "rptUnitDues_ShowAutoFilterRow"
    Private Const cst_ShowSummary As String = "rptUnitDues_ShowSummary"
    Private Const cst_ApplicationName As String = Core.Access.Settings.CompanyName
    Private Const cst_Kind_security As String = "rptUnitDues_ReportFile"
    Private Const cst_RegistryProgramKey As String = Config.RootSubKey
    Private Const cst_RegistryUnitDuesKey As String = "rptUnitDues"
    Private Const cst_Full As String = "Maximized"
    Private Const cst_Width As String = "Width"
    Private Const cst_Height As String = "Height"
End Class

Partial Friend NotInheritable Class RegistryHelper
    Public Shared ReadOnly Property UserProfilePath As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

''' <summary>
''' The costs chart: its texts, setting key and the place the window's size is kept. Its query is
''' the saved Access query the chart calls by name with its four values (Jet's EXECUTE), kept in
''' the schema's SavedQueries.
''' </summary>
Partial Class rpthazinehChart
    Private Const ReadSearchCostByGroupHeader_sp As String = "EXECUTE ReadSearchCostByGroupHeader"
    Private Const SubKey As String = Config.RootSubKey
    Private Const rpthazinehChartFormWidth As String = "rpthazinehChart"
    Private Const RegistryFormWidthHeight As String = "{0},{1}"
    Private Const rsyError As String = "نمودار هزینه"
    Private Const ReportNameFormat As String = "{2}: {0}، {1}، {3} از {4} تا {5}"
    Private ReadOnly msgError_caption As String = A.i.hh(1927)
    Private Const msgEmptyCostKind As String = "نوع هزینه و گروه را انتخاب کنید"
    Private Const msgEmptyCostKind_caption As String = Language.MessageBoxes.InfoTitle
    Private Const msg_averagecostline As String = "میانگین"
    Private Const StHazinehChartShowAverage As String = "HazinehChartShowAverage"
End Class

''' <summary>
''' The units' shares of the costs: its texts, setting keys and the yes and no they hold, the
''' people its person column names and the place the window's size is kept.
''' </summary>
Partial Class rptHazinehSahmeVahedha
    Private Const REGISTRYHomeKey As String = Config.RootSubKey
    Private Const FORMMAXIMIZED As String = "Maximized"
    Private Const FORMSIZEFORMAT As String = "{0},{1}"
    Private Const PLEASEWAIT As String = SoftSettings.PleaseWaitText
    Private Const CALCULATINGSHARES As String = "در حال محاسبه سهم واحدها"
    Private ReadOnly ERRORTEMPLATE As String = A.i.hh(1811)
    Private ReadOnly FORMT04 As String = A.i.hh(1927)
    Private Const CHARGEKINDSUMMERIZED As String = "rptHazinehSahmeVahedha_SameCostsAsOne"
    Private Const HEADGROUPTYPE As String = "rptHazinehSahmeVahedha_GroupExpensesBy"
    Private Const SHOWASSUMMARY As String = "rptHazinehSahmeVahedha_ShowAsSummary"
    Private Const GROUPBYUNIT As String = "rptHazinehSahmeVahedha_GroupByUnit"
    Private ReadOnly SettingValue As String = A.i.hh(14471)
    Private ReadOnly SettingValue0 As String = A.i.hh(14568)
    Private Const FROMDATEONLY As String = "از تاریخ "
    Private Const FROMDATE As String = "از تاریخ "
    Private Const TODATE As String = " تا تاریخ "
    Private Const PRINTPROPERTIESTITLE As String = "سهم واحدها از هزینه ها "

    Private NotInheritable Class MODULENAMES
        Public Shared ReadOnly DISPLAYDATA As String = A.i.hh(1922)
    End Class

    Private ReadOnly Property AllPersons As DataTable
        Get
            Return Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT ID AS Id, Name AS PaymentOrPerson FROM Persons ORDER BY Name")
        End Get
    End Property
End Class

''' <summary>
''' The bills: the formulas of the groups, the dues tables the bills read, and the settings its
''' options store, which are the ones its Load reads back (the hidden keys).
''' </summary>
Partial Public Class optGhabzCharge
    Private groupFormulas(,) As Object
    Private oDtDuesPivot As DataTable
    Private oDtSumOfPrevDues As DataTable
End Class

Partial Friend NotInheritable Class static_data_ids
    Public Shared ReadOnly PrintExpensesSeperatly As String = A.i.hh(50057)
    Public Shared ReadOnly PrintCostFullName As String = A.i.hh(49861)
    Public Shared ReadOnly GroupExpensesOnPrintDiscountsBy As String = A.i.hh(50148)
    Public Shared ReadOnly PrintCostPeriodAndCreditStatus As String = A.i.hh(49958)
    Public Shared ReadOnly SeparatePersonsDuesFromExactCharge As String = A.i.hh(50567)
    Public Shared ReadOnly DontPrintCostsWhenIsZero As String = A.i.hh(49746)
    Public Shared ReadOnly ShowFormerlyPersonsDues As String = A.i.hh(51190)
    Public Shared ReadOnly UseCustomTitleOnPrintHeader As String = A.i.hh(49494)
    Public Shared ReadOnly CustomTitleOnPrintHeader As String = A.i.hh(49303)
    Public Shared ReadOnly PrintUnitAssets As String = A.i.hh(49685)
    Public Shared ReadOnly PrintDeadlineDateInGhabz As String = A.i.hh(50709)
    Public Shared ReadOnly PrintUnitCostCommentOnGhabz As String = A.i.hh(50244)
    Public Shared ReadOnly PrintDiscounts As String = A.i.hh(50843)
End Class

Partial Friend NotInheritable Class Consts
    Public Const UnitName As String = "UnitName"
    Public Const UnitID As String = "unit_ID"
    Public Const PartyID As String = "Party_ID"
End Class

Partial Friend NotInheritable Class Globals
    ''' <summary>
    ''' The first value the SQL gives, or defaultValue when it gives none.
    ''' </summary>
    Public Shared Function GetScalar(ByVal text As String, ByVal defaultValue As Object) As Object
        Dim value As Object = Core.Access.Sql.Scalar(A.l.Connection.ConnectionString, text)
        Return If(value Is Nothing OrElse IsDBNull(value), defaultValue, value)
    End Function
End Class

''' <summary>
''' The financial balance: the flag that keeps Load's settings from being stored back, its
''' setting keys and texts, the print type in the titles stored where Load reads it, the unknown
''' payer where the receipt form keeps him, and the place the window's size is kept.
''' </summary>
Partial Public Class rptTarazMali
    Private _freezeControls As Boolean = True

    Private NotInheritable Class KeyEssentials
        Public Const WhereToStore As String = Config.RootSubKey
        Public Const WindowState As String = "rptTarazMali"
        Public Const WindowStateMaximized As String = "Maximized"
    End Class

    Private NotInheritable Class C_S
        Public Const rptdues_Size As String = "rptDues"
        Public Const rptHazineh_Size As String = "rptHazineh"
        Public Const rptSavabegh_Size As String = "rptSavabeghDaryaft"
        Public Const recieveCheques_Size As String = "optReceivedCheques"
        Public Const IssueCheques_Size As String = "optIssuedCheques"
        Public Shared ReadOnly IdDetailsUnknown As String = A.i.hh(4543)
        Public Const Gozareshat_PrintType As String = Core.Access.Settings.ReportsOptions.PrintTypeInTitles
        Public Const Gozareshat_PrintType_All As String = "1"
        Public Const Gozareshat_PrintType_AvalinMand As String = "0"
    End Class

    Private NotInheritable Class C_Message
        Public Shared ReadOnly ErrrorInClosing As String = A.i.hh(1811)
    End Class

    Private NotInheritable Class C_M
        Public Shared ReadOnly toFetchData As String = A.i.hh(1922)
        Public Shared ReadOnly [Error] As String = A.i.hh(1927)
    End Class
End Class

Namespace Core.Access
    ''' <summary>
    ''' The financial balance's setting keys and the values of the cheque dates it stores.
    ''' </summary>
    Partial Public Class Settings
        Public NotInheritable Class ReportsOptions
            Public Const ReportPreviousDate As String = "FinancialBalance_PreviousDate"
            Public Const FinancialBalancePrintWithDetails As String = "FinancialBalance_WithDetails"
            Public Const FinancialBalancePrintWithAccountsInfo As String = "FinancialBalance_WithAccountsInfo"
            Public Const FinancialBalancePrintDisabledAccounts As String = "FinancialBalance_DisabledAccounts"
            Public Const FinancialBalanceExpensesGroupBy As String = "FinancialBalance_ExpensesGroupBy"
            Public Const FinancialBalanceDuesGroupBy As String = "FinancialBalance_DuesGroupBy"
            Public Const ChequeDateType As String = "FinancialBalance_ChequeDateType"
            Public Const GetAccountsCheques As String = "FinancialBalance_AccountsCheques"
            Public Const PrintTypeInTitles As String = "FinancialBalance_PrintTypeInTitles"
        End Class

        Public NotInheritable Class LocalizationOptions
            Public Const CalendarType As String = "CalendarType"
        End Class

        Public NotInheritable Class ChequeDateType
            Public Const Received As String = "Received"
            Public Const Issued As String = "Issued"
        End Class
    End Class
End Namespace

''' <summary>
''' The debtors: its setting keys and texts.
''' </summary>
Partial Class rptBedehkaran
    Private NotInheritable Class constant
        Public Const SETTING_DEBITOR_REPORT_SHOW_DETAIL_VIEW As String = "DebtorsReportShowDetails"
        Public Const SETTING_DEBITOR_REPORT_TITLE As String = "DebtorsReportTitle"
        Public Shared ReadOnly ERROR_DETAIL_TEXT As String = A.i.hh(1811)
        Public Shared ReadOnly ERROR_CORRUPT_OR_MISSING_DB As String = A.i.hh(1922)
        Public Shared ReadOnly COMMON_ERROR As String = A.i.hh(1927)
        Public Const INFO_SAVE_SETTING As String = "عنوان گزارش ذخیره شد"
        Public Const COMMON_INFO As String = Language.MessageBoxes.InfoTitle
    End Class
End Class

''' <summary>
''' The creditors: its error format and the place the window's size is kept.
''' </summary>
Partial Class rptBestankaran
    Private NotInheritable Class lng
        Public Shared ReadOnly Error_ERR004 As String = A.i.hh(1811)
    End Class

    Private Const RegAppKey As String = Config.RootSubKey
End Class
