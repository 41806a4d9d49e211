Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A fresh database made from the shipped Zenrerix.sql in a file of its own, with the connection
''' string the program passes (a Jet string naming the file), for the tests to work on and read.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly File As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")

    Public Sub New()
        Execute(IO.File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Zenrerix.sql")))
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File & ";Jet OLEDB:Database Password="
        End Get
    End Property

    ''' <summary>
    ''' Runs the SQL with the values bound to its @1, @2 ... and gives the first value it reads.
    ''' </summary>
    Public Function Execute(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & File), command As New SqliteCommand(text, connection)
            For index As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@" & (index + 1), values(index))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Stores the row and gives its id.
    ''' </summary>
    Public Function Insert(ByVal text As String, ByVal ParamArray values() As Object) As Integer
        Return CInt(Execute(text & "; SELECT last_insert_rowid()", values))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqliteConnection.ClearAllPools()
        IO.File.Delete(File)
    End Sub

End Class
