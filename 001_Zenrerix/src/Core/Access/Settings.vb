Imports System.Data.OleDb

Namespace Core.Access

    ''' <summary>
    ''' The program's settings: named values in the Settings table, one row a name. A write
    ''' records the person who made it.
    ''' </summary>
    Partial Public Class Settings

        Public Shared ReadOnly Database As OleDbConnection = A.l.Connection

        ''' <summary>
        ''' Every setting, with the columns the settings grid shows: ID, VName and VValue.
        ''' </summary>
        Public Shared Function GetAllSettingValues(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT Id AS ID, Variable AS VName, VValue FROM Settings ORDER BY Variable")
        End Function

        Friend Shared Function GetSettingValue(ByVal key As String, ByVal defaultValue As String, ByVal connectionString As String) As String
            Return ValueOr(Sql.Scalar(connectionString, "SELECT VValue FROM Settings WHERE Variable = ?", key), defaultValue)
        End Function

        ''' <summary>
        ''' Stores the value under the key, adding the setting when it is new. Nothing is stored
        ''' as empty text.
        ''' </summary>
        Public Shared Sub SetSettingValue(ByVal key As String, ByVal value As String, ByVal userId As Integer, ByVal connectionString As String)
            value = If(value, "")
            If Sql.Execute(connectionString, "UPDATE Settings SET VValue = ?, UpdatePersonID = ? WHERE Variable = ?", value, userId, key) = 0 Then
                Sql.Execute(connectionString, "INSERT INTO Settings (GroupID_, Variable, VValue, InsertPersonID) VALUES (0, ?, ?, ?)", key, value, userId)
            End If
        End Sub

        ''' <summary>
        ''' Stores the value of the setting whose ID is given (a row of GetAllSettingValues).
        ''' </summary>
        Public Shared Sub UpdateSettingValue(ByVal id As Integer, ByVal value As String, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE Settings SET VValue = ?, UpdatePersonID = ? WHERE Id = ?", value, userId, id)
        End Sub

    End Class

End Namespace
