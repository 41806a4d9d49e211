' Gathers shared helpers for the rest of the program: a reachability test that pings a public
' host, a message box announcing the trial build, a routine that copies a fixed list of named
' values from the current user's Zenrerix registry key into config, and a column rename for a
' database reached through an OleDb connection. The class holds no state of its own, so the
' routines can be called independently and in any order.
Imports system.data.oledb
Imports DevExpress.XtraEditors
''' <summary>
''' Every member is Shared, so callers use the class name without creating an instance.
''' </summary>
Public Class AccessDBFunctions
    ''' <summary>
    ''' The password of the online services before one is set; the main form keeps their buttons off
    ''' while the stored password is this or empty.
    ''' </summary>
    Public Const DefaultPassword As String = "0000"
    ''' <summary>
    ''' Returns True only when the ping gets an echo reply. A host that does not answer gives False,
    ''' and any exception from the call, such as a failed name lookup, also becomes False, so
    ''' callers never see an error from here.
    ''' </summary>
    Public Shared Function InternetConnectionIsAvailable() As Boolean
        Try
            Return My.Computer.Network.Ping("www.microsoft.com")
        Catch ex As Exception
            'If something goes wrong,
            'return False
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Shows a modal information box with a single OK button and returns once the user closes it;
    ''' nothing is returned or recorded.
    ''' </summary>
    Public Shared Sub ShowMessageOfDemoVersion()
        XtraMessageBox.Show("این نرم افزار در حال آزمایش است. برای تهیه آن با شماره ۰۹۰۰۰۰۰۰۰۰۰ تماس بگیرید.", "ورژن آزمایشی", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <summary>
    ''' Copies each listed registry value into config under the same name, one line per name in a
    ''' fixed order, and each line opens the key afresh with CreateSubKey. All copies share one Try,
    ''' so an exception on any name stops the copying there. The names before it have already been
    ''' set, the ones after it are skipped, and the user sees the error box instead.
    ''' </summary>
    Public Shared Sub SettingReg2File()
        Try
            ' CreateSubKey opens the Zenrerix key under HKEY_CURRENT_USER and creates it if it is
            ' absent, so a first run does not fail here. A missing value comes back as Nothing and
            ' reaches SetValue as Nothing. A non-string value is converted with CStr.
            config.SetValue("HesabKol", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("HesabKol")))
            config.SetValue("HesabMoin", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("HesabMoin")))
            config.SetValue("HesabTafzili", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("HesabTafzili")))
            config.SetValue("ServerType", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ServerType")))
            config.SetValue("SqlServer", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("SqlServer")))
            config.SetValue("SqlUserName", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("SqlUserName")))
            config.SetValue("SqlPassword", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("SqlPassword")))
            config.SetValue("SqlDatabase", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("SqlDatabase")))
            config.SetValue("ComputerName", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ComputerName")))
            config.SetValue("IPAddress", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("IPAddress")))
            config.SetValue("MacAddress", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("MacAddress")))
            config.SetValue("HddQA", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("HddQA")))
            config.SetValue("OSQA", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("OSQA")))
            config.SetValue("LocalUser", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("LocalUser")))
            config.SetValue("ProcessorIdQA", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ProcessorIdQA")))
            config.SetValue("MotherBoardVersion", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("MotherBoardVersion")))
            config.SetValue("InstallationTimeQA", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("InstallationTimeQA")))
            config.SetValue("DomainName", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("DomainName")))
            config.SetValue("OsInstallationDate", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("OsInstallationDate")))
            config.SetValue("TcpHostName", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("TcpHostName")))
            config.SetValue("TcpDomainName", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("TcpDomainName")))
            config.SetValue("LoggedOnUser", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("LoggedOnUser")))
            config.SetValue("ProductKey", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ProductKey")))
            config.SetValue("ActivationCode", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ActivationCode")))
            config.SetValue("HesabArz", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("HesabArz")))
            config.SetValue("CodeVahed", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("CodeVahed")))
            config.SetValue("TarazitlaKolFinilizedBeforeTooheEmdadi", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("TarazitlaKolFinilizedBeforeTooheEmdadi")))
            config.SetValue("TarazitlaMoinFinilizedBeforeTooheEmdadi", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("TarazitlaMoinFinilizedBeforeTooheEmdadi")))
            config.SetValue("TarazitlaTafsiliFinilizedBeforeTooheEmdadi", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("TarazitlaTafsiliFinilizedBeforeTooheEmdadi")))
            config.SetValue("StartDate", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("StartDate")))
            config.SetValue("EndDate", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("EndDate")))
            config.SetValue("NoePajohesh", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("NoePajohesh")))
            config.SetValue("NoeSenarioBudjeh", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("NoeSenarioBudjeh")))
            config.SetValue("MandeyEntahayBudjeh", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("MandeyEntahayBudjeh")))
            config.SetValue("UseInFormula", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("UseInFormula")))
            config.SetValue("Debitor", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("Debitor")))
            config.SetValue("Kreditor", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("Kreditor")))
            config.SetValue("Buy", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("Buy")))
            config.SetValue("Sell", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("Sell")))
            config.SetValue("DateStart", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("DateStart")))
            config.SetValue("ExtraSetting1", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ExtraSetting1")))
            config.SetValue("ExtraSetting2", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ExtraSetting2")))
            config.SetValue("ExtraSetting3", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ExtraSetting3")))
            config.SetValue("ExtraSetting4", CStr(Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix").GetValue("ExtraSetting4")))
        Catch ex As Exception
            ' {0} receives the contact number text and {1} the exception message, so the box shows
            ' the underlying cause next to the fixed advice to restart the program.
            XtraMessageBox.Show(String.Format("متاسفانه مشکلی در نرم افزار بوجود آمده است. لطفا نرم افزار را مجدد اجرا کنید. در صورتی که مشکل همچنان وجود دارد به شماره {0} اطلاع دهید. {1}", "۰۹۰۰۰۰۰۰۰۰۰", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Renames a column by adding a new column, copying the data and dropping the old column. For
    ''' example, RenameField("Customers", "Nam", "Name", "TEXT(50)", cn) runs ALTER TABLE
    ''' [Customers] ADD COLUMN Name TEXT(50);, then UPDATE [Customers] SET [Name] = [Nam];, then
    ''' ALTER TABLE [Customers] DROP COLUMN [Nam];.
    ''' </summary>
    Public Shared Sub RenameField(ByVal strTblName As String, ByVal strFldName As String, ByVal strNewFldName As String, ByVal fldType As String, ByVal MyConnection As OleDbConnection)
        Try
            ' Only a Closed connection is opened here, and nothing closes it afterwards, so the
            ' caller keeps ownership of the connection and must close it.
            If MyConnection.State = ConnectionState.Closed Then MyConnection.Open()

            Dim myCmd As OleDbCommand = New OleDbCommand
            myCmd.Connection = MyConnection
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = String.Format("ALTER TABLE [{0}] ADD COLUMN {1} {2};", strTblName, strNewFldName, fldType)
            Dim rowsAffected As Integer = myCmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so every row gets its old value copied. It must run
            ' before the DROP below, or the data would be lost along with the old column.
            myCmd.CommandText = String.Format("UPDATE [{0}] SET [{1}] = [{2}];", strTblName, strNewFldName, strFldName)
            Dim rowsAffected1 As Integer = myCmd.ExecuteNonQuery()
            ' The three statements run without a transaction, so if one fails the earlier ones
            ' stay applied; a failed DROP, for instance, leaves both columns holding the same
            ' data.
            myCmd.CommandText = String.Format("ALTER TABLE [{0}] DROP COLUMN [{1}];", strTblName, strFldName)
            myCmd.ExecuteNonQuery()
        Catch e As Exception
            ' Rethrows as a plain Exception that carries only the message, so the original
            ' exception type and stack trace do not reach the caller.
            Throw New Exception(e.Message)
        End Try
    End Sub
End Class
