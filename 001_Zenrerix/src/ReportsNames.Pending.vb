' The names of the report forms that wait for another part's forms (rptTarazMali opens
' rptSavabeghDaryaft, rptBedehkaran and rptBestankaran open optDaryafteVajh): kept out of the
' build with them.

''' <summary>
''' The financial balance: the result it shows and prints (dsRep and lfq are one), the flag that
''' keeps Load's settings from being stored back, its setting keys and texts, the print type in
''' the titles stored where Load reads it, the unknown payer where the receipt form keeps him, and
''' the place the window's size is kept.
''' </summary>
Partial Public Class rptTarazMali
    Private _freezeControls As Boolean = True

    Private Property dsRep As DataSet
        Get
            Return lfq
        End Get
        Set(ByVal value As DataSet)
            lfq = value
        End Set
    End Property

    Private NotInheritable Class KeyEssentials
        Public Const WhereToStore As String = "Software\Zenrerix"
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
        Public Const COMMON_INFO As String = "پیام"
    End Class
End Class

''' <summary>
''' The creditors: its error format and the place the window's size is kept.
''' </summary>
Partial Class rptBestankaran
    Private NotInheritable Class lng
        Public Shared ReadOnly Error_ERR004 As String = A.i.hh(1811)
    End Class

    Private Const RegAppKey As String = "Software\Zenrerix"
End Class
