Imports System.Data.OleDb
Imports Zenrerix.Core.Access

Namespace Global.A

    ''' <summary>
    ''' The program's database connection and its settings: the one connection every form passes
    ''' on (its ConnectionString), and the reader of the Settings table.
    ''' </summary>
    Public Class l

        ''' <summary>
        ''' The connection to Zenrerix.db in the program's folder, built from the same texts the
        ''' main form builds it from. It is one object for the whole run: the other names of the
        ''' connection point at it.
        ''' </summary>
        Public Shared ReadOnly lvq As New OleDbConnection(Zenrerix.G("res.db.local.BaseConnectionString") & Zenrerix.G("res.db.local.path") & k.lhn & Zenrerix.G("res.db.local.format.FinalFileName"))

        ''' <summary>
        ''' The settings as the forms last read them (Settings.GetAllSettingValues).
        ''' </summary>
        Public Shared lvz As DataTable

        ''' <summary>
        ''' Compared with a hidden text before the quick-access panel's width is stored; nothing
        ''' sets it.
        ''' </summary>
        Public Shared lvu As String = ""

        ''' <summary>
        ''' The number of units in the database, which bounds the forms' per-unit tables.
        ''' </summary>
        Public Shared ReadOnly Property lvt As Integer
            Get
                Return CInt(Sql.Scalar(lvq.ConnectionString, "SELECT COUNT(*) FROM Unit"))
            End Get
        End Property

        ''' <summary>
        ''' The stored value of a setting, or defaultValue (empty when not given) while none is stored.
        ''' </summary>
        Public Shared Function lwc(ByVal key As String, Optional ByVal defaultValue As String = "") As String
            Return Settings.GetSettingValue(key, defaultValue, lvq.ConnectionString)
        End Function

        Public Shared Function lwd(ByVal key As String, ByVal defaultValue As String) As String
            Return lwc(key, defaultValue)
        End Function

    End Class

End Namespace
