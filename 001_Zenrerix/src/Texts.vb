Imports System.Data.OleDb
Imports System.Resources

''' <summary>
''' The program's texts, the names of its settings and the parts of its database's connection,
''' read by key from Texts.resx: G("Text.Yes"). Two forms also reach the connection and the setting
''' reader through G.
''' </summary>
Friend NotInheritable Class Texts

    Private Shared ReadOnly Table As New ResourceManager("Zenrerix.Texts", GetType(Texts).Assembly)

    Default Public ReadOnly Property Item(ByVal key As String) As String
        Get
            Return Table.GetString(key)
        End Get
    End Property

    Public ReadOnly Property Connection As OleDbConnection
        Get
            Return A.l.Connection
        End Get
    End Property

    Public ReadOnly Property ConnectionString As String
        Get
            Return A.l.Connection.ConnectionString
        End Get
    End Property

    Public Function ReadUserConfiguration(ByVal key As String, ByVal defaultValue As String) As String
        Return A.l.SettingValue(key, defaultValue)
    End Function

End Class

Friend Module TextsModule
    Public ReadOnly G As New Texts()
End Module
