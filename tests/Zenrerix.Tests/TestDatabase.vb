Imports System.Diagnostics
Imports System.IO
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific

''' <summary>
''' A fresh database made from the shipped Zenrerix.sql by sqlite3, in a folder of its own that
''' Dispose deletes, with the connection string the program builds for it.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    Public ReadOnly ConnectionString As String

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Dim file As String = Path.Combine(Folder, "Zenrerix.db")
        Using sqlite As Process = Process.Start(New ProcessStartInfo("sqlite3", """" & file & """") With {.UseShellExecute = False, .RedirectStandardInput = True})
            sqlite.StandardInput.Write(IO.File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Zenrerix.sql")))
            sqlite.StandardInput.Close()
            sqlite.WaitForExit()
        End Using
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";Jet OLEDB:Database Password=test"
    End Sub

    ''' <summary>
    ''' Stores the entity as a new row and gives it back with its key.
    ''' </summary>
    Public Function Save(Of T As IEntity2)(ByVal entity As T) As T
        Using adapter As New DataAccessAdapter(ConnectionString)
            adapter.SaveEntity(entity)
        End Using
        Return entity
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub

End Class
