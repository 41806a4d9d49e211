Imports Zenrerix.Core

' The names the start's forms (the main window, the login, the dashboard's charts and the person
' selector) use under their own holders and that none of them declares: setting keys and texts,
' and the person lists the selectors share.

Partial Friend NotInheritable Class co

    ''' <summary>
    ''' Whether the reminder stored under key is on: a stored yes is Active, a stored no Inactive,
    ''' and defaultState while none is stored.
    ''' </summary>
    Public Shared Function controlVariables(ByVal key As String, ByVal defaultState As controlSetState) As controlSetState
        Dim value As String = A.l.SettingValue(key, "")
        If value = A.i.hh(14471) Then Return controlSetState.Active
        If value = A.i.hh(14568) Then Return controlSetState.Inactive
        Return defaultState
    End Function

End Class

Partial Friend NotInheritable Class Consts
    Public Const KeyShowHistoryOfPersonAccounting As String = "ShowHistoryOfPersonAccounting"
End Class

Partial Friend NotInheritable Class frmPreferences
    Public Const cDefaultIsHistory As String = Consts.KeyShowHistoryOfPersonAccounting
    Public Const cSodoorGhabz As String = "Reminder4CalcMonthlyCharge"
End Class

Partial Friend NotInheritable Class frmConfigs
    Public Const ttsPersons As String = "سابق"
    Public Const cShartTarikhSare_Mahane As String = "MonthlyChargeReminderDay"
    Public Const DefaultDay As String = "1"
End Class

Partial Friend NotInheritable Class DBSettings
    Public Const RegistryPath As String = Config.RootSubKey
End Class

Partial Friend NotInheritable Class ApplicationTools
    Public Shared ReadOnly currentLibraryVersion As String = Application.ProductVersion
End Class

''' <summary>
''' The login's setting keys and texts.
''' </summary>
Partial Friend NotInheritable Class Strings
    Public Const UserNames As String = "UserNames"
    Public Const LastUsername As String = "LastUsername"
    Public Const [Error] As String = "خطا"
    Public Const LoginFailed As String = MyError_ExceptionMsg
End Class

''' <summary>
''' The role of a person who may change nothing.
''' </summary>
Friend NotInheritable Class PersonRole
    Public Const [Nothing] As Integer = 0
End Class

''' <summary>
''' The column of the complex's row that the person selectors read.
''' </summary>
Friend NotInheritable Class SectionData
    Public Const ID As String = "ID"
End Class

''' <summary>
''' The person lists that the person selectors share, and the complex's row.
''' </summary>
Friend NotInheritable Class Variables
    Public Shared PersonsWithUnitsTable As DataTable
    Public Shared RecMoneyPersonsTable As DataTable

    ''' <summary>
    ''' A column of the complex's row, the first of Groups, or defaultValue while there is none.
    ''' </summary>
    Public Shared Function appSectionRow(ByVal column As String, ByVal defaultValue As String) As String
        Dim complex As DataTable = Core.Access.Sql.Table(A.l.Connection.ConnectionString, "SELECT * FROM Groups ORDER BY ID LIMIT 1")
        If complex.Rows.Count = 0 Then Return defaultValue
        Return CStr(complex.Rows(0)(column))
    End Function
End Class
