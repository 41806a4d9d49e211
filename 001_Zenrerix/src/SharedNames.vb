Imports System.Data.OleDb
Imports Zenrerix.Core.Access

' The program's shared plumbing under the other names its files give it: the connection
' (A.l.Connection), the setting reader (A.l.SettingValue) and writer (Settings.SetSettingValue), the settings a
' form last read back, the user logged in (A.k.UserId) and his role (A.k.UserRole), the program's folder
' (A.k.ProgramFolder), the yes and no values a setting holds, the print preview of a grid or a chart
' (A.l.ShowPrintPreview) and the helper that runs a change of a control on the control's thread.

''' <summary>
''' The names a file uses bare.
''' </summary>
Friend Module SharedNames

#Region " The connection "
    ''' <summary>
    ''' Every field in this region calls A.l.Connection once, when SharedNames is first used, and
    ''' keeps the object it got. Module members are in scope unqualified in the root namespace, so a
    ''' form can write cnn or ConnStr bare. ConnStr, constring, SQLConnString and
    ''' ConnectionStringAccessDB hold an OleDbConnection, so code wanting the text reads their
    ''' ConnectionString.
    ''' </summary>
    Public ReadOnly AccessCon As OleDbConnection = A.l.Connection
    Public ReadOnly AccessConnection As OleDbConnection = A.l.Connection
    Public ReadOnly ActiveDatabase As OleDbConnection = A.l.Connection
    Public ReadOnly AppConnection As OleDbConnection = A.l.Connection
    Public ReadOnly CentericConfig As OleDbConnection = A.l.Connection
    Public ReadOnly ConnAcc As OleDbConnection = A.l.Connection
    Public ReadOnly ConnStr As OleDbConnection = A.l.Connection
    Public ReadOnly Connection As OleDbConnection = A.l.Connection
    Public ReadOnly ConnectionStringAccessDB As OleDbConnection = A.l.Connection
    Public ReadOnly CurrentAppConfig As OleDbConnection = A.l.Connection
    Public ReadOnly CurrentDB As OleDbConnection = A.l.Connection
    Public ReadOnly CurrentDBSpecific As OleDbConnection = A.l.Connection
    Public ReadOnly CurrentDatabase As OleDbConnection = A.l.Connection
    Public ReadOnly CurrentGlobalSettings As OleDbConnection = A.l.Connection
    Public ReadOnly DAO As OleDbConnection = A.l.Connection
    Public ReadOnly DBCon As OleDbConnection = A.l.Connection
    Public ReadOnly DBConnection As OleDbConnection = A.l.Connection
    Public ReadOnly DBContext As OleDbConnection = A.l.Connection
    Public ReadOnly DBSpecify As OleDbConnection = A.l.Connection
    Public ReadOnly DBUtil As OleDbConnection = A.l.Connection
    Public ReadOnly DataBaseConection As OleDbConnection = A.l.Connection
    Public ReadOnly DataConnection As OleDbConnection = A.l.Connection
    Public ReadOnly DatabaseConnection As OleDbConnection = A.l.Connection
    Public ReadOnly DefaultDbOption As OleDbConnection = A.l.Connection
    Public ReadOnly FppData As OleDbConnection = A.l.Connection
    Public ReadOnly GetConnection As OleDbConnection = A.l.Connection
    Public ReadOnly LayoutConstants As OleDbConnection = A.l.Connection
    Public ReadOnly LocalSettings As OleDbConnection = A.l.Connection
    Public ReadOnly MainConnection As OleDbConnection = A.l.Connection
    Public ReadOnly MyDBLayer As OleDbConnection = A.l.Connection
    Public ReadOnly PackageConfig As OleDbConnection = A.l.Connection
    Public ReadOnly ProjectStartUp As OleDbConnection = A.l.Connection
    Public ReadOnly SQLConnString As OleDbConnection = A.l.Connection
    Public ReadOnly SQLServerConnectionString As OleDbConnection = A.l.Connection
    Public ReadOnly StrCon As OleDbConnection = A.l.Connection
    Public ReadOnly SysConnection As OleDbConnection = A.l.Connection
    Public ReadOnly SystemData As OleDbConnection = A.l.Connection
    Public ReadOnly _CoreDALAccessLayerDB As OleDbConnection = A.l.Connection
    ''' <summary>
    ''' _CurrentDB is the one field in this region without ReadOnly, so code may point it at another
    ''' connection. The rest keep what they got at initialization.
    ''' </summary>
    Public _CurrentDB As OleDbConnection = A.l.Connection
    Public ReadOnly _LocalSettings As OleDbConnection = A.l.Connection
    Public ReadOnly _OptNama As OleDbConnection = A.l.Connection
    Public ReadOnly clsMain As OleDbConnection = A.l.Connection
    Public ReadOnly cnn As OleDbConnection = A.l.Connection
    Public ReadOnly constring As OleDbConnection = A.l.Connection
    Public ReadOnly gAboutSoftware As OleDbConnection = A.l.Connection
    Public ReadOnly gAccessConnection As OleDbConnection = A.l.Connection
    Public ReadOnly gConn As OleDbConnection = A.l.Connection
    Public ReadOnly gConnection As OleDbConnection = A.l.Connection
    Public ReadOnly gCoreDB As OleDbConnection = A.l.Connection
    Public ReadOnly g_Connection As OleDbConnection = A.l.Connection
    Public ReadOnly gcon As OleDbConnection = A.l.Connection
    Public ReadOnly lstCon As OleDbConnection = A.l.Connection
    Public ReadOnly m_objApplicationInfo As OleDbConnection = A.l.Connection
    Public ReadOnly myConnection As OleDbConnection = A.l.Connection
    Public ReadOnly userContentDB As OleDbConnection = A.l.Connection
#End Region

#Region " The settings a form last read back "
    ''' <summary>
    ''' None of these DataTables is given a value in this module, so each is Nothing until code
    ''' assigns one, and readers must test for Nothing first. They are separate fields: filling
    ''' AllSettings leaves gAllSettings and the others Nothing.
    ''' </summary>
    Public AllSettings As DataTable
    Public AllIntialSettingsValues As DataTable
    Public SettingsTable As DataTable
    Public _AllSettings As DataTable
    Public conf As DataTable
    Public gAllSettings As DataTable
    Public gAppSettings As DataTable
    Public gUserSettings As DataTable
    Public tmpSettingList As DataTable
#End Region

#Region " The setting reader and writer "
    ''' <summary>
    ''' Each function in this region passes its key and default unchanged to A.l.SettingValue and
    ''' returns its result. So GetSetting, ReadSetting, Q_String and the rest give the same answer
    ''' for the same arguments. GetCachedSettingValue and GetLocalSettingValue add no caching or
    ''' lookup of their own.
    ''' </summary>
    Public Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    ''' <summary>
    ''' The one reader here whose default is optional: GetSetting(key) passes "" as the default.
    ''' </summary>
    Public Function GetSetting(ByVal key As String, Optional ByVal defaultValue As String = "") As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function GetAppSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function GetAppSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function GetCachedSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function GetLocalSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function LoadSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function Q_String(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function ReadAppSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function ReadSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function _GetSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    Public Function getCorrectSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    ''' <summary>
    ''' Stores a setting under the user logged in.
    ''' </summary>
    Public Sub SetLocalSettingValue(ByVal key As String, ByVal value As String)
        ' Reads A.k.UserId and the connection string at the moment of the call. The value is
        ' stored for whoever is logged in then, against what A.l.Connection returns then, not
        ' against the object the fields above captured. Config.SetValue makes the same call with
        ' the same four arguments.
        Settings.SetSettingValue(key, value, A.k.UserId, A.l.Connection.ConnectionString)
    End Sub
#End Region

#Region " The user logged in "
    ''' <summary>
    ''' Properties, not fields: each getter in this region reads A.k.UserId on every access. They
    ''' therefore follow any later write, such as the one SessionTools.currentUserId's setter makes,
    ''' while a value a caller already fetched stays as it was.
    ''' </summary>
    Public ReadOnly Property CurrentUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property CurrentUserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    ''' <summary>
    ''' Typed Integer and returns the user id, the same number as CurrentUser.
    ''' </summary>
    Public ReadOnly Property CurrentUserName As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property LOUserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property LoggedOnUserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property UserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    ''' <summary>
    ''' LastFormKey, LogChanges, NRMDCompanyId, SystemUser and UserSettingValuesKind all return
    ''' A.k.UserId, as CurrentUser does.
    ''' </summary>
    Public ReadOnly Property LastFormKey As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property LogChanges As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property NRMDCompanyId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property SystemUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property UserSettingValuesKind As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property _UserIDType As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property _UserID As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property gCurrentUserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property gintUserID As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public ReadOnly Property intCurrentUserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
#End Region

#Region " The yes and no values of a setting "
    ''' <summary>
    ''' IsTrue, msgTrue and SYes each call A.i.hh(14471), and IsFalse and msgFalse call
    ''' A.i.hh(14568), once each when the module is first used. The holders below named Yes, No, ON,
    ''' OFF, ValYes and so on repeat the same two calls when their own class is initialized.
    ''' </summary>
    Public ReadOnly IsTrue As String = A.i.hh(14471)
    Public ReadOnly IsFalse As String = A.i.hh(14568)
    Public ReadOnly msgTrue As String = A.i.hh(14471)
    Public ReadOnly msgFalse As String = A.i.hh(14568)
    Public ReadOnly SYes As String = A.i.hh(14471)
#End Region

#Region " A grid's or a chart's print preview "
    ''' <summary>
    ''' Each of the six subs passes control, title, scale and landscape unchanged to
    ''' A.l.ShowPrintPreview and does nothing else. ExporGridVie2Excel, LoadResultDirect2GRID and
    ''' SaveAsPicture therefore behave exactly as PrintGrid does for the same arguments.
    ''' </summary>
    Public Sub ExporGridVie2Excel(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub

    Public Sub LoadResultDirect2GRID(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub

    Public Sub PrintControl(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub

    Public Sub PrintGrid(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub

    Public Sub PrintGridControl(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub

    Public Sub SaveAsPicture(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
        A.l.ShowPrintPreview(control, title, scale, landscape)
    End Sub
#End Region

#Region " A change of a control, run on the control's thread "
    ''' <summary>
    ''' One slot for the whole program. Each AsyncDo overwrites it, so SetTextToLabel writes to the
    ''' label of the latest AsyncDo. Before any AsyncDo it holds Nothing, and SetTextToLabel then
    ''' throws NullReferenceException.
    ''' </summary>
    Private _label As Control

    Public Sub RunOnUIThread(ByVal target As Control, ByVal action As MethodInvoker)
        ' InvokeRequired is True when the caller isn't on the thread that created the control's
        ' handle. Control.Invoke then runs the action on that thread, blocks until it returns and
        ' rethrows any exception it raised. Otherwise the action runs here directly. A control
        ' whose handle isn't created yet reports False, so the action then runs on the calling
        ' thread.
        If target.InvokeRequired Then target.Invoke(action) Else action()
    End Sub

    ''' <summary>
    ''' Adds nothing to RunOnUIThread, and despite the name it returns only after the action has
    ''' run. SafeSize below is the same.
    ''' </summary>
    Public Sub ExecuteAsync(ByVal target As Control, ByVal action As MethodInvoker)
        RunOnUIThread(target, action)
    End Sub

    Public Sub SafeSize(ByVal target As Control, ByVal action As MethodInvoker)
        RunOnUIThread(target, action)
    End Sub

    ''' <summary>
    ''' Runs the action for the label; SetTextToLabel inside it writes that label's text.
    ''' </summary>
    Public Sub AsyncDo(ByVal label As Control, ByVal action As MethodInvoker)
        ' The label is stored before the action starts, so a SetTextToLabel call inside the action
        ' finds it. Off the UI thread, the action runs through Invoke on the label's thread. A
        ' later SetTextToLabel outside the action writes the same label on whatever thread calls
        ' it.
        _label = label
        RunOnUIThread(label, action)
    End Sub

    Public Sub SetTextToLabel(ByVal text As String)
        _label.Text = text
    End Sub
#End Region

End Module

' The holders whose members a file names.

Partial Friend NotInheritable Class AccessSettings
    ''' <summary>
    ''' The ConnectionString properties here and in acfg1, AppSettings, cn, ConnectionInfo, DB,
    ''' DBSettings, Core.CoreConnection and My.MySettings read A.l.Connection on every access. The
    ''' OleDbConnection fields of the holders instead keep the object they got when their class was
    ''' first used.
    ''' </summary>
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property

    Public Shared ReadOnly Property UserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend Class acfg1
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property
End Class

Partial Friend NotInheritable Class App
    Public Shared ReadOnly DBConnection As OleDbConnection = A.l.Connection

    ''' <summary>
    ''' Forwards key and default unchanged to A.l.SettingValue, like the module's readers.
    ''' </summary>
    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class AppConfig : Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class AppGlobals
    Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection
    ''' <summary>
    ''' MainAdapter is typed OleDbConnection and holds the connection, not an adapter.
    ''' </summary>
    Public Shared ReadOnly MainAdapter As OleDbConnection = A.l.Connection
End Class

Partial Friend NotInheritable Class AppMainForm : Public Shared ReadOnly ApplicationConnection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class AppSession
    Public Shared ReadOnly Property CurrentUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class AppSettings
    Public Shared ReadOnly AppConn As OleDbConnection = A.l.Connection
    Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection
    ''' <summary>
    ''' A writable Shared DataTable left Nothing here, like the module's settings tables.
    ''' </summary>
    Public Shared SystemSettingValues As DataTable

    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property

    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class ApplicationTools

    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class AuthorizedPerson
    ''' <summary>
    ''' Reads A.k.UserId on every access, as do BLL.clsCurrentUser.ID and _CurrentUser.ID.
    ''' </summary>
    Public Shared ReadOnly Property Id As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Namespace BLL
    Partial Friend NotInheritable Class clsCurrentUser
        ''' <summary>
        ''' Declared inside Namespace BLL, so outside it the property is reached as
        ''' BLL.clsCurrentUser.ID.
        ''' </summary>
        Public Shared ReadOnly Property ID As Integer
            Get
                Return A.k.UserId
            End Get
        End Property
    End Class
End Namespace

Partial Friend NotInheritable Class ClassData : Public Shared ReadOnly cnString As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class clsCommon
    ''' <summary>
    ''' ActiveLayer holds the connection, and ReadParameter is one more forwarder to
    ''' A.l.SettingValue.
    ''' </summary>
    Public Shared ReadOnly ActiveLayer As OleDbConnection = A.l.Connection

    Public Shared Function ReadParameter(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

''' <summary>
''' Inherits A.l and adds no members, so what A.l exposes is reachable through clsconvert. Method,
''' further down, does the same.
''' </summary>
Friend Class clsconvert : Inherits A.l : End Class

Partial Friend NotInheritable Class clsInfo : Public Shared ReadOnly CurrentDbConnection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class cls_utility : Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class cn
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property

    ''' <summary>
    ''' Passes key and default to A.l.SettingValue unchanged.
    ''' </summary>
    Public Shared Function GetAppSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class Common
    ''' <summary>
    ''' Inside Common, the bare name DBSettings means this connection field, not the DBSettings
    ''' class further down.
    ''' </summary>
    Public Shared ReadOnly Database As OleDbConnection = A.l.Connection
    Public Shared ReadOnly DBSettings As OleDbConnection = A.l.Connection

    Public Shared Function GetConfig(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

''' <summary>
''' The payment form stores its switches as "1" and "0" and reads them back as "1".
''' </summary>
Partial Friend NotInheritable Class CommonSettingValues
    Public Const setValue As String = "1"
    Public Const unsetValue As String = "0"
    ''' <summary>
    ''' defaultValue and unsetValue are both "0", so falling back to defaultValue yields the unset
    ''' text.
    ''' </summary>
    Public Const defaultValue As String = "0"
End Class

''' <summary>
''' Config also stands for config, whose SetValue stores a setting under the user logged in.
''' </summary>
Partial Friend NotInheritable Class Config
    ''' <summary>
    ''' Despite its name, holds the connection object itself, captured on first use.
    ''' </summary>
    Public Shared ReadOnly LoadConnectinString As OleDbConnection = A.l.Connection

    Public Shared Sub SetValue(ByVal key As String, ByVal value As String)
        ' Reads the user id and connection string at the call, exactly as SetLocalSettingValue
        ' does.
        Settings.SetSettingValue(key, value, A.k.UserId, A.l.Connection.ConnectionString)
    End Sub
End Class

Namespace Configuration
    ''' <summary>
    ''' Global. ties each base to the root namespace's A, whatever A could mean inside
    ''' Configuration. Configuration.l and Configuration.k add nothing to their bases.
    ''' </summary>
    Friend Class l : Inherits Global.A.l : End Class
    Friend Class k : Inherits Global.A.k : End Class
End Namespace

Partial Friend NotInheritable Class ConfigClass
    Public Shared ReadOnly Property SysName As Integer
        Get
            ' Typed Integer and returns the user id, as ConfigClass adds nothing else.
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class ConnectionInfo
    Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection

    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property
End Class

Namespace Core
    Partial Friend NotInheritable Class Variants : Public Shared ReadOnly DBSetting As OleDbConnection = A.l.Connection : End Class

    ''' <summary>
    ''' A Module inside Namespace Core, so code in that namespace can use ConnectionString bare. It
    ''' reads A.l.Connection on every access.
    ''' </summary>
    Friend Module CoreConnection
        Public ReadOnly Property ConnectionString As String
            Get
                Return A.l.Connection.ConnectionString
            End Get
        End Property
    End Module
End Namespace

Partial Friend NotInheritable Class contextLayer : Public Shared ReadOnly contextCurrentDatabase As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class CoreAppConfig : Public Shared ReadOnly coreAccessDBConnectionString As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class CurrentPerson
    Public Shared ReadOnly Property operator_name As Integer
        Get
            ' operator_name returns the user id as an Integer, not a name.
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class CurrentSetting : Public Shared ReadOnly DefaultConnection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class _CurrentUser
    Public Shared ReadOnly Property ID As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class DabGlobals : Public Shared ReadOnly Conn As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class DataConnections : Public Shared ReadOnly FinancialDB As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class DataProviders : Public Shared ReadOnly Main As OleDbConnection = A.l.Connection : End Class

''' <summary>
''' DB also stands for db.
''' </summary>
Partial Friend NotInheritable Class DB
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property
End Class

Partial Friend NotInheritable Class DBConfiguration : Public Shared ReadOnly ConnectionManager As OleDbConnection = A.l.Connection : End Class

''' <summary>
''' DBSettings also stands for DbSettings.
''' </summary>
Partial Friend NotInheritable Class DBSettings
    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property
End Class

Partial Friend NotInheritable Class FieldValues
    ''' <summary>
    ''' Joins FieldValues from SetupNames.vb, so FieldValues holds ValZero "0" beside these two.
    ''' They are read once, when FieldValues is first used.
    ''' </summary>
    Public Shared ReadOnly ValYes As String = A.i.hh(14471)
    Public Shared ReadOnly ValNo As String = A.i.hh(14568)
End Class

Partial Friend NotInheritable Class frmConfigs : Public Shared ReadOnly DefaultYes As String = A.i.hh(14471) : End Class

Partial Friend NotInheritable Class frmPreferences : Public Shared ReadOnly DefaultNo As String = A.i.hh(14568) : End Class

Partial Friend NotInheritable Class General
    Public Shared ReadOnly Database As OleDbConnection = A.l.Connection
    Public Shared ReadOnly DTLocal As OleDbConnection = A.l.Connection
    Public Shared ReadOnly SysConfig As OleDbConnection = A.l.Connection
    Public Shared ReadOnly Yes As String = A.i.hh(14471)
End Class

Partial Friend NotInheritable Class [Global] : Public Shared ReadOnly RegularConnection As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class GlobalItems : Public Shared ReadOnly Config As OleDbConnection = A.l.Connection : End Class

Partial Friend NotInheritable Class Globals
    ''' <summary>
    ''' Connection and DbConnection are fixed at first use. CurrentUser, CurrentUserSettings and
    ''' IsAllUsers below all read A.k.UserId live.
    ''' </summary>
    Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection
    Public Shared ReadOnly DbConnection As OleDbConnection = A.l.Connection

    Public Shared ReadOnly Property CurrentUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public Shared ReadOnly Property CurrentUserSettings As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public Shared ReadOnly Property IsAllUsers As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Partial Friend NotInheritable Class OtherSettings
        ''' <summary>
        ''' Joins Globals.OtherSettings from SetupNames.vb, where SettingsFormOpenedValue is IsTrue.
        ''' Yes makes the same A.i.hh(14471) call.
        ''' </summary>
        Public Shared ReadOnly Yes As String = A.i.hh(14471)
        Public Shared ReadOnly No As String = A.i.hh(14568)
    End Class
End Class

Partial Friend NotInheritable Class globalLayer
    Public Shared ReadOnly Property currentPosition As Integer
        Get
            ' currentPosition returns the user id, read on every access.
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class HelpersS
    Public Shared ReadOnly DatabaseConnection As OleDbConnection = A.l.Connection
    ''' <summary>
    ''' Inside HelpersS the bare name Settings means this DataTable field rather than
    ''' Core.Access.Settings.
    ''' </summary>
    Public Shared Settings As DataTable

    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class Language
    Public Shared ReadOnly Connection As OleDbConnection = A.l.Connection
    Public Shared AllSettings As DataTable

    ''' <summary>
    ''' The stored value of a setting; one not stored yet is stored with defaultValue.
    ''' </summary>
    Public Shared Function GetSettingValueOrAdd(ByVal key As String, ByVal defaultValue As String) As String
        ' Passes Nothing as the default, so a Nothing result is taken as no stored value. Any
        ' other result, even one equal to defaultValue, is returned without a write. Example: with
        ' nothing stored under "X", GetSettingValueOrAdd("X", "5") stores "5" for the current user
        ' and returns "5". A later call that gets a non-Nothing value writes nothing.
        Dim value As String = A.l.SettingValue(key, Nothing)
        If value IsNot Nothing Then Return value
        ' Fully qualified, so it reaches Core.Access.Settings even where Settings means something
        ' else, as it does in HelpersS and mngDuesKinds.
        Core.Access.Settings.SetSettingValue(key, defaultValue, A.k.UserId, A.l.Connection.ConnectionString)
        Return defaultValue
    End Function
End Class

Partial Friend NotInheritable Class [Lib]
    Public Shared ReadOnly DefaultDBConnection As OleDbConnection = A.l.Connection
    ''' <summary>
    ''' Lib is bracketed because it is a VB keyword. CurrentSettings starts as Nothing, and
    ''' GetSetting forwards to A.l.SettingValue.
    ''' </summary>
    Public Shared CurrentSettings As DataTable

    Public Shared Function GetSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class LoginInfo
    ''' <summary>
    ''' LogedUser and LoggerId both read A.k.UserId on every access.
    ''' </summary>
    Public Shared ReadOnly Property LogedUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public Shared ReadOnly Property LoggerId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class loginform
    Public Shared ReadOnly Property UserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class LoginVariables
    ''' <summary>
    ''' DBSettings is fixed at first use, while loggedOnPerson reads the user id live.
    ''' </summary>
    Public Shared ReadOnly DBSettings As OleDbConnection = A.l.Connection

    Public Shared ReadOnly Property loggedOnPerson As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class M
    Public Shared ReadOnly Property CurrentUser As Integer
        Get
            ' Reads A.k.UserId on every access.
            Return A.k.UserId
        End Get
    End Property
End Class

''' <summary>
''' Inherits A.l with no members of its own, like clsconvert.
''' </summary>
Friend Class Method : Inherits A.l : End Class

Partial Friend NotInheritable Class mSession : Public Shared ReadOnly connection As OleDbConnection = A.l.Connection : End Class

Namespace My
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' An instance property, because MySettings is the class behind My.Settings, so code reads
        ''' it as My.Settings.ConnectionString. It reads A.l.Connection on every access.
        ''' </summary>
        Public ReadOnly Property ConnectionString As String
            Get
                Return A.l.Connection.ConnectionString
            End Get
        End Property
    End Class
End Namespace

Partial Friend NotInheritable Class MySettingValues : Public Shared ReadOnly FalseString As String = A.i.hh(14568) : End Class

Partial Friend NotInheritable Class OnOffSwitch
    ''' <summary>
    ''' ON is bracketed because On is a VB keyword. [ON] and OFF make the same two A.i.hh calls as
    ''' IsTrue and IsFalse.
    ''' </summary>
    Public Shared ReadOnly [ON] As String = A.i.hh(14471)
    Public Shared ReadOnly OFF As String = A.i.hh(14568)
End Class

Partial Friend NotInheritable Class OptionSetting
    Public Shared ReadOnly DBConnection As OleDbConnection = A.l.Connection
    Public Shared dtAllSettings As DataTable

    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

    ''' <summary>
    ''' RunOnUIThread under another name; the module member is reachable here unqualified.
    ''' </summary>
    Public Shared Sub InvokeSafe(ByVal target As Control, ByVal action As MethodInvoker)
        RunOnUIThread(target, action)
    End Sub
End Class

Partial Friend NotInheritable Class PresnetUser
    Public Shared ReadOnly Property Id As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Partial Friend NotInheritable Class Program
    Public Shared ReadOnly Property CurrentSessionInfo As Integer
        Get
            ' CurrentSessionInfo returns the user id as an Integer, read live.
            Return A.k.UserId
        End Get
    End Property
End Class

Namespace PublicBLLCustomizations
    Partial Friend NotInheritable Class DataAccessProvider : Public Shared ReadOnly CurrentProvider As OleDbConnection = A.l.Connection : End Class
End Namespace

Partial Friend NotInheritable Class RegistryHelper : Public Shared ReadOnly ApplicationPath As String = A.k.ProgramFolder : End Class

Partial Friend NotInheritable Class Session
    ''' <summary>
    ''' UserConnection is fixed at first use and SettingValues starts as Nothing, while
    ''' CurrentUserID and GetSetting read through to A.k and A.l on each call.
    ''' </summary>
    Public Shared ReadOnly UserConnection As OleDbConnection = A.l.Connection
    Public Shared SettingValues As DataTable

    Public Shared ReadOnly Property CurrentUserID As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public Shared Function GetSetting(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Partial Friend NotInheritable Class SessionInfo
    ''' <summary>
    ''' Both properties return the same A.k.UserId.
    ''' </summary>
    Public Shared ReadOnly Property CurrentUser As Integer
        Get
            Return A.k.UserId
        End Get
    End Property

    Public Shared ReadOnly Property UserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

''' <summary>
''' The login sets the user here.
''' </summary>
Partial Friend NotInheritable Class SessionTools
    Public Shared Property currentUserId As Integer
        Get
            Return A.k.UserId
        End Get
        Set(ByVal value As Integer)
            ' Writes straight to A.k.UserId. If it keeps what is written, then after currentUserId
            ' = 7 each property in this file that reads A.k.UserId returns 7 on its next read.
            A.k.UserId = value
        End Set
    End Property
End Class

Partial Friend NotInheritable Class SettingStrings
    ''' <summary>
    ''' Joins SettingStrings from SetupNames.vb, so the class mixes Const key texts with these two
    ''' values read once on first use.
    ''' </summary>
    Public Shared ReadOnly valueTrue As String = A.i.hh(14471)
    Public Shared ReadOnly valueFalse As String = A.i.hh(14568)
End Class

Partial Friend NotInheritable Class SingletonData
    Public Shared ReadOnly DataConnection As OleDbConnection = A.l.Connection
    Public Shared AllSettingValues As DataTable

    Public Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String) As String
        ' One more forwarder to A.l.SettingValue; DataConnection and AllSettingValues follow the
        ' same rules as the module's fields.
        Return A.l.SettingValue(key, defaultValue)
    End Function
End Class

Namespace SplashSupport
    Partial Friend NotInheritable Class AppContext : Public Shared ReadOnly Database As OleDbConnection = A.l.Connection : End Class
End Namespace

Partial Friend NotInheritable Class static_data_ids
    ''' <summary>
    ''' The same two A.i.hh calls as the module's IsTrue and IsFalse, made when static_data_ids is
    ''' first used.
    ''' </summary>
    Public Shared ReadOnly YES_NO_Value_Code_Yes As String = A.i.hh(14471)
    Public Shared ReadOnly YES_NO_Value_Code_No As String = A.i.hh(14568)
End Class

Partial Friend NotInheritable Class StringList
    ''' <summary>
    ''' Val_Yes and Val_No repeat those calls for StringList.
    ''' </summary>
    Public Shared ReadOnly Val_Yes As String = A.i.hh(14471)
    Public Shared ReadOnly Val_No As String = A.i.hh(14568)
End Class

Partial Friend NotInheritable Class UserInfo
    Public Shared ReadOnly Property UserId As Integer
        Get
            Return A.k.UserId
        End Get
    End Property
End Class

Namespace XtraUtils
    Partial Friend NotInheritable Class XtraUtils : Public Shared ReadOnly connStringCORE As OleDbConnection = A.l.Connection : End Class
End Namespace

Partial Friend NotInheritable Class YesNoStatus
    ''' <summary>
    ''' Yes and No repeat those calls for YesNoStatus.
    ''' </summary>
    Public Shared ReadOnly Yes As String = A.i.hh(14471)
    Public Shared ReadOnly No As String = A.i.hh(14568)
End Class

Namespace Global
    Partial Friend NotInheritable Class Localization
        ''' <summary>
        ''' Namespace Global puts Localization in the global namespace, outside the project's root
        ''' namespace that holds the other classes of this file.
        ''' </summary>
        Public Shared ReadOnly Yes As String = A.i.hh(14471)
        Public Shared ReadOnly No As String = A.i.hh(14568)
    End Class
End Namespace

Namespace Global.ZenrerixBlockADO.clsCore
    ''' <summary>
    ''' Placed from the global namespace down, so code reaches it as
    ''' ZenrerixBlockADO.clsCore.CurentDatabase.BlockDB.
    ''' </summary>
    Friend NotInheritable Class CurentDatabase : Public Shared ReadOnly BlockDB As OleDbConnection = A.l.Connection : End Class
End Namespace

' Names a form gives a meaning of its own, which the same name has another one elsewhere.

Partial Class mngDuesKinds
    Partial Private NotInheritable Class Settings
        ''' <summary>
        ''' Joins mngDuesKinds.Settings from SetupNames.vb, so the nested class holds both MsgText
        ''' and Database. Inside mngDuesKinds, Settings.Database is this connection.
        ''' </summary>
        Public Shared ReadOnly Database As OleDbConnection = A.l.Connection
    End Class
End Class

Partial Class mngVirtualAccountEdit : Private ReadOnly CurrentUser As OleDbConnection = A.l.Connection : End Class

Partial Class optDueAdd
    ''' <summary>
    ''' Inside optDueAdd the name CurrentUser means this nested class, hiding the module's
    ''' CurrentUser property there. Its UserID still returns A.k.UserId.
    ''' </summary>
    Private NotInheritable Class CurrentUser
        Public Shared ReadOnly Property UserID As Integer
            Get
                Return A.k.UserId
            End Get
        End Property
    End Class
End Class

Partial Class optPrePayments
    ''' <summary>
    ''' A separate nested class of the same shape, Private to optPrePayments.
    ''' </summary>
    Private NotInheritable Class CurrentUser
        Public Shared ReadOnly Property UserID As Integer
            Get
                Return A.k.UserId
            End Get
        End Property
    End Class
End Class

Partial Class optRecurringDuesInsert : Private appSettings As DataTable : End Class

Partial Class rptMoshakhkhasatVahedha : Private ReadOnly CurrentSettings As OleDbConnection = A.l.Connection : End Class

Partial Class rptSavabeghDaryaft : Private ReadOnly conn As OleDbConnection = A.l.Connection : End Class

Partial Class rptTarakonesh : Private CurrentSettings As DataTable : End Class
