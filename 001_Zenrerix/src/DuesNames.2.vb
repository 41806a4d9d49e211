Imports Zenrerix.Core.Access

' The names the dues list uses under its own holders and that none of its pieces declares;
' DuesNames.vb holds the rest.

Partial Class optDues
    Private Const ShowGridLayoutInIni As String = "optDuesShowAutoFilterRow"
    Private Const tahvilChangedInt As String = "NO"
    Private Const personFilter As String = "سابق"
    ' The calendar of the month list (CalendarType) and whether the monthly charges are quarterly
    ' (UseQuarterForMonthlyCharges, which ListData reads too): "1" for the Hijri calendar and for
    ' quarters.
    Private Const CalendarIni As String = "CalendarType"
    Private Const CalendarMonthsIni As String = "UseQuarterForMonthlyCharges"
    Private Const LanguageInt As String = "0"
    Private Const gregonain As String = "1"
    Private Shared ReadOnly ckm0 As String = ChargeCalculation.gstrMonths(0), ckm1 As String = ChargeCalculation.gstrMonths(3), ckm2 As String = ChargeCalculation.gstrMonths(6),
        ckm3 As String = ChargeCalculation.gstrMonths(9), ckm4 As String = ChargeCalculation.gstrMonths(12), ckm5 As String = ChargeCalculation.gstrMonths(15),
        ckm6 As String = ChargeCalculation.gstrMonths(18), ckm7 As String = ChargeCalculation.gstrMonths(21), ckm8 As String = ChargeCalculation.gstrMonths(24),
        ckm9 As String = ChargeCalculation.gstrMonths(27), ckm10 As String = ChargeCalculation.gstrMonths(30), ckm11 As String = ChargeCalculation.gstrMonths(33)
    Private Shared ReadOnly cm0 As String = ChargeCalculation.gstrBimonths(0), cm1 As String = ChargeCalculation.gstrBimonths(2),
        cm2 As String = ChargeCalculation.gstrBimonths(4), cm3 As String = ChargeCalculation.gstrBimonths(6)
    Private Const cm0Ini As String = "01", cm1Ini As String = "02", cm2Ini As String = "03", cm3Ini As String = "04", cm4Ini As String = "05", cm5Ini As String = "06",
        cm6Ini As String = "07", cm7Ini As String = "08", cm8Ini As String = "09", cm9Ini As String = "10", cm10Ini As String = "11", cm11Ini As String = "12"
    Private Const onlyMonthlyChargesCaption As String = "فقط شارژهای فصلی"
    Private Const frmExps As String = Core.MyError_ExceptionMsg
    Private Const allExp As String = "خطا در فهرست وجوه"
    Private Const allExpTitle As String = "خطا"
    Private Const AppRegistryPath As String = "Software\Zenrerix"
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
    Private Const rowsHaveMoreThanOneSelectedForSplit As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForPrint As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForMoreInfo As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const rowsHaveMoreThanOneSelectedForDiscount As String = rowsHaveMoreThanOneSelectedInGrid
    Private Const cantSplitDocumentOrLawyer As String = "وجوهی که سامانه صادر کرده است را نمی توان تفکیک کرد یا تخفیف داد"
    Private Const deleteNotPermittedForPaidDues As String = "این وجه پرداخت شده است"
    Private Const deleteDuesPenaltyProfileStatus As String = "سابقه جریمه وجوه انتخاب شده پاک شود؟"
    Private Const deleteConfirm As String = "تایید"
    Private Const resetPenaltyNotPermittedForPaidDues As String = "جریمه های پرداخت شده پاک نمی شوند"
    Private Const deleteDuesPenaltyProfileStatusConfirmation As String = "سابقه جریمه پاک شد"
    Private Const logger As String = "پیغام"
    ' The income receipt's columns (Reports.ResidDaramadhaDataSet) and what fills them.
    Private Const TrnsactionColumn As String = "TransactionId"
    Private Const CompanyNameModified As String = "CompanyName"
    Private Const CompanyLogoColumn As String = "CompanyLogo"
    Private Const CompanyAddressColumn As String = "CompanyAddress"
    Private Const CompanyDueQouteColumn As String = "DueQuote"
    Private Const CompanyCommentColumn As String = "Comment"
    Private Const CaptionPrintTime As String = "PrintTime"
    Private Const ZenrerixName As String = "CompanyName"
    Private Const Address As String = "CompanyAddress"
    Private Const logoinexe As String = "logo.png"
    Private Const ReportEnginName As String = "ReportEngine"
    Private Const PathReportFileName As String = "ResidDaramadFile"
    Private Const noValue As String = "0"
    Private Const dexp As String = "1"

    ''' <summary>
    ''' The persons the grid's person column shows by name.
    ''' </summary>
    Private ReadOnly Property DueForTypes As DataTable
        Get
            Return PersonUnit.GetPersonsWithUnits(False, personFilter, A.l.lvq.ConnectionString)
        End Get
    End Property
End Class
