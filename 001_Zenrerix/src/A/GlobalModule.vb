' Holds application-wide shared state: the startup folder, an OLE DB connection and a separate
' connection string both built around that folder, input-language slots, a current selection, and
' five general-purpose tables.
Imports Zenrerix
Imports System.Data.OleDb

Namespace Global.A
Module GlobalModule

#Region " Global Variables "
    Public ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The connection is created when the module is first used but is not opened here; the startup
    ''' path is passed as both format arguments.
    ''' </summary>
    Public DatabaseConnection As New OleDbConnection(String.Format(i.hh(230935), Application.StartupPath, Application.StartupPath))
    Public DatabaseConnectionString As New String(i.hh(231137) & Application.StartupPath & i.hh(231162))
    Public DefaultInputLanguage As InputLanguage
    Public PersianInputLanguage As InputLanguage
    Public EnglishInputLanguage As InputLanguage
    Public SettingText As String = i.hh(231886)
    Public SelectedId As Integer = 0
    Public SelectedText As String = ""
    Public DataTable1 As DataTable
    Public DataTable2 As DataTable
    Public DataTable3 As DataTable
    Public DataTable4 As DataTable
    Public DataTable5 As DataTable
#End Region

End Module
End Namespace
