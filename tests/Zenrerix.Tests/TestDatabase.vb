Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A fresh database made from the shipped Zenrerix.sql in a file of its own, with the Jet-style
''' connection string the program passes, and a way to put the rows a test needs into it and read
''' values back.
''' </summary>
Public NotInheritable Class TestDatabase
    Implements IDisposable

    Private ReadOnly File As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File & ";Jet OLEDB:Database Password=x"
        End Get
    End Property

    ''' <param name="location">The file to make it in, in place of a new temporary file.</param>
    Public Sub New(Optional ByVal location As String = Nothing)
        If location IsNot Nothing Then File = location : IO.File.Delete(location)
        Insert(IO.File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(TestDatabase).Assembly.Location), "Zenrerix.sql")))
    End Sub

    ''' <summary>
    ''' Runs the SQL with the values bound in order to its ? marks and gives the id of the last
    ''' row it inserted.
    ''' </summary>
    Public Function Insert(ByVal text As String, ByVal ParamArray values() As Object) As Integer
        Return CInt(Scalar(text & ";SELECT last_insert_rowid()", values))
    End Function

    ''' <summary>
    ''' The first value the SQL gives, with the values bound in order to its ? marks.
    ''' </summary>
    Public Function Scalar(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & File), command As SqliteCommand = connection.CreateCommand()
            connection.Open()
            command.CommandText = text
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(File)
    End Sub

End Class
