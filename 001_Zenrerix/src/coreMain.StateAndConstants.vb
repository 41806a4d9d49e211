Imports Zenrerix.Core

' coreMain's own names that its pieces use and none of them declares: the start's state, the
' other names the pieces give the dashboard's refreshes, the registry names the sizes of the
' windows it opens are read under, the texts of its error boxes and the settings its reminders
' read.
Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "The start's state"

    Private _LicenseUserCount As Integer
    ''' <summary>
    ''' Nothing sets it, so closing always asks first.
    ''' </summary>
    Private _CloseAppInForce As Boolean
    Private _DBLocalPath As String
    Private _AppName As String = "Zenrerix"
    ''' <summary>
    ''' The stage the start has reached.
    ''' </summary>
    Private _sLoading As String
    ''' <summary>
    ''' The rows of the notifications panel: the welcome and the reminders.
    ''' </summary>
    Private _NotificationDT As DataTable

    Private ReadOnly Property dtNotifications As DataTable
        Get
            Return _NotificationDT
        End Get
    End Property

#End Region

#Region "The refreshes under their other names"

    Private Sub AddDues(ByVal ReloadFromDB As Boolean)
        ShowCharts(ReloadFromDB)
    End Sub
    Private Sub FilterDues()
        LoadTenantCharts()
    End Sub
    Private Sub _initializeCheques()
        LoadTenantCharts()
    End Sub

    ''' <summary>
    ''' Empties a box of the person's or the unit's panel and runs, on the box's thread, the action
    ''' that writes its new text.
    ''' </summary>
    Private Sub compact(ByVal box As Control, ByVal action As MethodInvoker)
        box.Text = ""
        RunOnUIThread(box, action)
    End Sub

    ''' <summary>
    ''' With no person chosen, the person's figures and units are emptied.
    ''' </summary>
    Private Sub CostsAndPaymentsGridView_FocusedRowChanged(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Control In New Control() {lblPersonPhones, lblPersonCredit, lblPersonDuesAmount, lblPersonLockCredit}
            box.Text = ""
        Next
        cmbPersonUnits.Properties.Items.Clear()
    End Sub

    ''' <summary>
    ''' The ribbon's button for the correction of the account codes opens what Ctrl+Shift+F8 opens.
    ''' </summary>
    Private Sub btnKBCorrect_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKBCorrect.ItemClick
        coreMain_KeyDown(Me, New KeyEventArgs(Keys.Control Or Keys.Shift Or Keys.F8))
    End Sub

#End Region

#Region "Texts of the error boxes"

    Private Const LanguageMessageOperationError As String = MyError_ExceptionMsg
    Private Const LanguageMessageSorry As String = "متاسفانه عملیات انجام نشد"
    Private Const LanguageMessageOperationErrorTitle As String = "خطا"
    Private Const LanguageMessageButtonSodoureGhabz As String = "صدور قبض واحد "
    Private Const msg_err_Unexpected As String = MyError_ExceptionMsg
    Private Const msg_err As String = "خطا"

#End Region

#Region "Where the sizes of the windows are stored"

    Private Const DefaultPathInRegistery As String = "Software\Zenrerix"
    Private Const DefaultValueInRegistery As String = "Maximized"
    Private Const divClose As String = "Maximized"

    Private NotInheritable Class frmFilters
        Public Const CodePlace As String = "\FormSizes"
        Public Const DefaultOpenForm As String = "Maximized"
        Public Const CodeAkharinDABA As String = "rptSavabeghDaryaft"
        Public Const CodeAkharinMalP As String = "rptPerson"
        Public Const CodeAkharinB As String = "rptBedehkaran"
        Public Const CodeAkharinBest As String = "rptBestankaran"
        Public Const CodeAkharinSharjMahane As String = "optMohasebeSharjMahane"
        Public Const CodeAkharinHazineh As String = "rptHazineh"
        Public Const CodeMahane As String = "rptListCharge"
        Public Const CodeBedehiMahane As String = "rptUnitDues"
        Public Const CodeAkharinGhabzCharge As String = "optGhabzCharge"
        Public Const CodeAkharinGuaranteeCheque As String = "optGuaranteeCheques"
    End Class

    Private NotInheritable Class str
        Public Const FormSizesRegPath As String = "Software\Zenrerix\FormSizes"
        Public Const Frm_WindowSize As String = "optGhabzCharge"
        Public Const Frm_WindowSize2 As String = "mngUnit"
        Public Const Frm_Max As String = "Maximized"
        Public Const Seperator As String = ";"
    End Class

    Private NotInheritable Class AccessDBSpecific
        Public NotInheritable Class Registery
            Public Const GeneralKeyValueSeperator As String = ","
            Public Const ReportSizeKeyName As String = "rptUnitDuesFormSize"
            Public Const OptGhabzChargeKeyName As String = "optGhabzChargeFormSize"
            Public Const UnitesInformationKeyName As String = "mngUnitInfoFormSize"
            Public Const FinancialPersonKeyName As String = "rptPersonFormSize"
            Public Const PersonsSummaryKeyName As String = "rptPersonsSummaryFormSize"
            Public Const TarakoneshKeyName As String = "rptTarakonehFormSize"
            Public Const TarakoneshSummaryKeyName As String = "rptTarakoneshSummaryFormSize"
            Public Const CreditLockKeyName As String = "optCreditLockUnlonkFormSize"
            Public Const PersonAssetssKeyName As String = "mngPersonAssetsFormSize"
            Public Const ExtraTransactionsKeyName As String = "optExtraTransactionsFormSize"
            Public Const AllDuesKeyName As String = "optDuesFormSize"
        End Class
    End Class

#End Region

#Region "Names of settings and of the columns the reminders read"

    Private NotInheritable Class ReportRegistery
        Public NotInheritable Class Keys
            Public Const ManagerName As String = "ReportManagerName"
            Public Const BargeTasviehName As String = "BargeTasviehName"
            Public Const BargeTasviehPath As String = "BargeTasviehPath"
        End Class
    End Class

    Private NotInheritable Class Var
        Public Const _Reminder_OutComingIssuedCheques As String = "Reminder4IssuedCheques"
        Public Const _Reminder_InComingReceivedCheques As String = "Reminder4IncomingCheques"
        Public Const _Reminder_UnitRents As String = "Reminder4FinishedRents"
        Public Const _Reminder_ContractsTypesMabna As String = "Reminder4MandatoryContracts"
        Public Const _Reminder_ContractsTypesCommingSoonExpire As String = "Reminder4ContractsExpiration"
        Public Const _Reminder_ContractsWithDelayStartDate As String = "Reminder4ContractsServicesDelay"
        Public Const _Reminder_GroupAssets As String = "Reminder4GroupAssets"
    End Class

    Private NotInheritable Class FieldName
        Public Shared ReadOnly _Subject As String = G("grdclm.Txt")
        Public Shared ReadOnly _Date As String = G("grdclm.DateTime")

        Public NotInheritable Class GroupAssets
            Public Const _Name As String = "Name"
            Public Const _RrminderDate As String = "ReminderDate"
        End Class
    End Class

    Private NotInheritable Class FieldsSanads
        Public Const _SanadTypeID As String = "SanadTypeID"
        Public Const _GroupID As String = "GroupID"
    End Class

#End Region

End Class
