Imports System.Runtime.CompilerServices
Imports Microsoft.Win32

Namespace Core

    ''' <summary>
    ''' Module-level helpers of Zenrerix.Core: the stored skin setting, the error text format and
    ''' the texts of the enums.
    ''' </summary>
    Public Module CoreModule

        ''' <summary>
        ''' Format of an error message: {0} what failed, {1} the exception's message.
        ''' </summary>
        Public Const MyError_ExceptionMsg As String = "{0}" & vbCrLf & "{1}"

        ''' <summary>
        ''' The stored value of a setting of the user interface (the skin), or Nothing while none
        ''' is stored; the caller then stores and applies defaultValue.
        ''' </summary>
        Public Function GetUISetting(ByVal key As String, ByVal defaultValue As String) As String
            Using store As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
                Return CStr(store.GetValue(key))
            End Using
        End Function

        ''' <summary>
        ''' Stores a setting of the user interface read by GetUISetting.
        ''' </summary>
        Public Sub SaveUISetting(ByVal key As String, ByVal value As String)
            Using store As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
                store.SetValue(key, value)
            End Using
        End Sub

        ''' <summary>
        ''' The title of a cost type, as the cost kinds tree shows it.
        ''' </summary>
        <Extension()>
        Public Function GetTitle(ByVal costType As CostTypes) As String
            Select Case costType
                Case CostTypes.SubscriptionCost : Return "حق اشتراک"
                Case CostTypes.PeriodicCost : Return "هزینه دوره ای"
                Case CostTypes.InstallationCost : Return "هزینه نصب"
                Case CostTypes.AdditonalIncome : Return "درآمد اضافی"
                Case CostTypes.CreditedBalance : Return "مانده بستانکار"
                Case CostTypes.TerminatedBalancePaid : Return "مانده پرداخت شده پس از فسخ"
                Case CostTypes.TerminatedBalanceTransferred : Return "مانده منتقل شده پس از فسخ"
                Case Else : Return "بدهی منتقل شده"
            End Select
        End Function

        ''' <summary>
        ''' The text a cheque status is stored under as a setting value.
        ''' </summary>
        <Extension()>
        Public Function Text(ByVal status As ChequeStatus) As String
            Return status.ToString()
        End Function

    End Module

End Namespace
