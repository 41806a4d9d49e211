' Stand-in for System.Data.OleDb over Microsoft Access (Jet): the OleDb classes and members the
' program calls, handing on to SQLite through Mono.Data.Sqlite. The connection string keeps the
' Jet form; only its Data Source is used, as the SQLite file. Parameters bind by position, as in
' OleDb, and the Jet functions the program's SQL uses are given to SQLite under their Jet names.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As New SqliteConnection()

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetLeft))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' The Jet connection string as given. It is read when the connection opens: SQLite then
        ''' opens its Data Source, and fails if the file is missing, as Jet does.
        ''' </summary>
        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>
        ''' A connection string with no Provider keyword still opens here if its Data Source file
        ''' exists, while OleDbConnection rejects a connection string that names no provider.
        ''' </summary>
        Public Sub Open()
            Dim jet As New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
            Dim file As Object = Nothing
            jet.TryGetValue("Data Source", file)
            Sqlite.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = CStr(file), .FailIfMissing = True}.ConnectionString
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Sqlite.BeginTransaction())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(ByVal transaction As SqliteTransaction)
            Sqlite = transaction
        End Sub

        Public Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' OleDb binds by position: the names are kept but not used.
    ''' </summary>
    Public Class OleDbParameterCollection
        Inherits ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The SQLite command for the text (a saved query's, for EXECUTE): Jet's Left(...) is called
        ''' under the name SQLite registers it with, since LEFT is an SQLite keyword, and the values
        ''' bind in order.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            ' CommandType is never read, so a command set to StoredProcedure still runs
            ' CommandText as SQL text, unlike OleDbCommand.
            Dim text As String = CommandText
            ' Jet's EXECUTE name runs a query saved in the database; its text is the row of SavedQueries.
            Dim saved As Match = Regex.Match(text, "^\s*EXECUTE\s+(\w+)", RegexOptions.IgnoreCase)
            If saved.Success Then
                Using lookup As New SqliteCommand("SELECT ""SQL"" FROM ""SavedQueries"" WHERE ""Name"" = @name", Connection.Sqlite)
                    lookup.Parameters.AddWithValue("@name", saved.Groups(1).Value)
                    text = CStr(lookup.ExecuteScalar())
                End Using
            End If
            Dim command As New SqliteCommand(Regex.Replace(text, "\bLeft\s*\(", "JetLeft(", RegexOptions.IgnoreCase), Connection.Sqlite)
            ' A command whose Transaction is left unset still runs here while its connection has
            ' an open transaction; OleDbCommand throws InvalidOperationException in that case.
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Sqlite
            For Each parameter As OleDbParameter In Parameters
                ' A parameter whose Value is Nothing binds as NULL here, while OleDbCommand treats
                ' it as having no value and the command fails.
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            ' Whole numbers come back as SQLite's 64-bit Long, a COUNT(*) for example, where
            ' OleDbCommand over Jet gives Integer; only the reader's GetValue narrows them.
            Return ToSqlite().ExecuteScalar()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>
        ''' The body is empty, so nothing is released, unlike OleDbCommand.Dispose.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>
    ''' The rows of a command, read through SQLite's reader.
    ''' </summary>
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly Rows As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Rows = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return Rows.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return Rows.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return Rows.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return Rows.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return Rows.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                ' Both indexers pass SQLite's whole numbers through as Long without the narrowing
                ' GetValue does, while OleDbDataReader gives the same value by index, by name or
                ' through GetValue.
                Return Rows(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Rows(name)
            End Get
        End Property

        Public Overrides Sub Close()
            Rows.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return Rows.GetSchemaTable()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return Rows.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return Rows.Read()
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Rows.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Rows.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Rows.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return Rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return Rows.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Rows.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Rows.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Rows.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>
        ''' Jet's whole numbers (AutoNumber, Long, Count) are 32-bit: SQLite's 64-bit ones are given as such.
        ''' </summary>
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim type As Type = Rows.GetFieldType(ordinal)
            Return If(type Is GetType(Long), GetType(Integer), type)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Rows.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return Rows.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Rows.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Rows.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Rows.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return Rows.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return Rows.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Rows.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Dim value As Object = Rows.GetValue(ordinal)
            If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then Return CInt(value)
            Return value
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return Rows.IsDBNull(ordinal)
        End Function
    End Class

    ''' <summary>
    ''' Jet's Left(text, n): the first n characters; Null stays Null.
    ''' </summary>
    <SqliteFunction(Name:="JetLeft", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLeft
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Dim text As String = Convert.ToString(args(0))
            Return text.Substring(0, Math.Min(text.Length, Convert.ToInt32(args(1))))
        End Function
    End Class

End Namespace
