Imports System.IO
Imports Microsoft.Win32
Imports Zenrerix.Core.Access

' The program has one connection (A.l.Connection), which each database test points at a fresh database
' of its own, so the tests of this assembly run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The shared plumbing on a fresh database made from the shipped Zenrerix.sql: the connection the
''' start builds (pointed at that database's folder), the OleDb stand-in and the settings.
''' </summary>
Public Class PlumbingTests
    Implements IDisposable

    Private Shared ReadOnly StartConnection As String = A.l.Connection.ConnectionString
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Public Sub New()
        Directory.CreateDirectory(Folder)
        File.WriteAllBytes(Path.Combine(Folder, "Zenrerix.db"), New Byte() {})
        A.l.Connection.ConnectionString = StartConnection.Replace(A.k.ProgramFolder, Folder)
        Execute(File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(PlumbingTests).Assembly.Location), "Zenrerix.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub

    ' The test project also sees System.Data's OleDbCommand, so the stand-in's is made by its type.
    Private Shared Function NewCommand(ByVal text As String) As Object
        Dim command As Object = Activator.CreateInstance(A.l.Connection.GetType().Assembly.GetType("System.Data.OleDb.OleDbCommand"))
        command.CommandText = text
        command.Connection = A.l.Connection
        Return command
    End Function

    Private Shared Function Execute(ByVal text As String, ByVal ParamArray values() As Object) As Integer
        Dim command As Object = NewCommand(text)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", value)
        Next
        A.l.Connection.Open()
        Try
            Return command.ExecuteNonQuery()
        Finally
            A.l.Connection.Close()
        End Try
    End Function

    <Fact>
    Public Sub SettingReadsTheDefaultUntilTheWriterStoresAValue()
        Dim cs As String = A.l.Connection.ConnectionString
        Assert.Equal("No", A.l.SettingValue("ShowTarazMali", "No"))
        Settings.SetSettingValue("ShowTarazMali", "Yes", 1, cs)
        Assert.Equal("Yes", A.l.SettingValue("ShowTarazMali", "No"))
        Settings.SetSettingValue("ShowTarazMali", "Later", 1, cs)
        Dim all As DataTable = Settings.GetAllSettingValues(cs)
        Dim row As DataRow = Assert.Single(all.Select("VName = 'ShowTarazMali'"))
        Assert.Equal("Later", row("VValue"))
        Settings.UpdateSettingValue(CInt(row("ID")), "Never", 1, cs)
        Assert.Equal("Never", A.l.SettingValue("ShowTarazMali", "No"))
    End Sub

    <Fact>
    Public Sub StartCopiesTheRegistryValuesIntoTheSettings()
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
        key.SetValue("HesabKol", "101")
        ' A failure shows a message box that waits for the user, so the copy runs on a thread of
        ' its own and a box makes the test fail instead of wait.
        Dim copy As New Threading.Thread(AddressOf AccessDBFunctions.SettingReg2File) With {.IsBackground = True}
        copy.Start()
        Dim finished As Boolean = copy.Join(30000)
        key.DeleteValue("HesabKol")
        Assert.True(finished)
        Assert.Equal("101", A.l.SettingValue("HesabKol", ""))
        Assert.Equal("", A.l.SettingValue("ExtraSetting4", "none"))
    End Sub

    ' widgetDakhlKharj's query shape: months by Jet's Left, sums, and ? values bound in order.
    <Fact>
    Public Sub OleDbRunsJetSqlWithItsValuesInOrder()
        For Each cost In {New With {.Day = "1402/05/03", .Amount = 10.0}, New With {.Day = "1402/05/20", .Amount = 5.5}, New With {.Day = "1402/06/01", .Amount = 7.0}, New With {.Day = "1401/06/01", .Amount = 100.0}}
            Execute("INSERT INTO Cost (CostDate, Amount, GroupID) VALUES (?, ?, ?)", cost.Day, cost.Amount, 1)
        Next
        Dim command As Object = NewCommand("SELECT Left(CostDate, 7) AS TransactionDate, Sum(Amount) AS ExpenseIncome FROM Cost WHERE CostDate LIKE ? AND GroupID = ? GROUP BY Left(CostDate, 7)")
        command.Parameters.AddWithValue("@From", "1402%")
        command.Parameters.AddWithValue("@Group", 1)
        Dim months As New DataTable
        A.l.Connection.Open()
        months.Load(command.ExecuteReader())
        A.l.Connection.Close()
        Assert.Equal({"1402/05", "1402/06"}, months.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TransactionDate"))).OrderBy(Function(m) m))
        Assert.Equal(15.5, CDbl(months.Select("TransactionDate = '1402/05'")(0)("ExpenseIncome")))
    End Sub

    ' toolsKBCorrect runs each pass in one transaction, which a failure rolls back whole.
    <Fact>
    Public Sub RolledBackTransactionLeavesNoRows()
        A.l.Connection.Open()
        Dim pass = A.l.Connection.BeginTransaction()
        Dim command As Object = NewCommand("INSERT INTO Notes (Title) VALUES ('a')")
        command.Transaction = pass
        command.ExecuteNonQuery()
        pass.Rollback()
        command = NewCommand("SELECT COUNT(*) FROM Notes")
        Assert.Equal(0L, command.ExecuteScalar())
        A.l.Connection.Close()
    End Sub

End Class
