Imports System.Data.OleDb

Namespace Core.Access

    ''' <summary>
    ''' Runs SQL on a connection of its own, opened for the call and closed after it. The values
    ''' bind in order to the ? marks of the text.
    ''' </summary>
    Friend NotInheritable Class Sql

        ''' <summary>
        ''' Binds the values as parameters in the order given, one for each ? mark of the text,
        ''' since OleDb matches them by position and not by name. It opens the connection only after
        ''' binding, then passes the command to work. The Using closes and disposes the command and
        ''' connection when work returns or throws, so each call needs a fresh connection string and
        ''' shares nothing with other calls. With no values, nothing is bound.
        ''' </summary>
        Private Shared Function Run(Of T)(ByVal connectionString As String, ByVal text As String, ByVal values() As Object, ByVal work As Func(Of OleDbCommand, T)) As T
            Using connection As New OleDbConnection(connectionString), command As New OleDbCommand(text, connection)
                For Each value As Object In values
                    command.Parameters.AddWithValue("?", value)
                Next
                connection.Open()
                ' Whatever work returns must be complete before this returns, because the
                ' connection closes right after; a reader handed out from here would already be
                ' closed.
                Return work(command)
            End Using
        End Function

        ''' <summary>
        ''' Returns ExecuteNonQuery's count of affected rows; SetSettingValue reads 0 as no matching
        ''' row and inserts one instead.
        ''' </summary>
        Public Shared Function Execute(ByVal connectionString As String, ByVal text As String, ByVal ParamArray values() As Object) As Integer
            Return Run(connectionString, text, values, Function(command) command.ExecuteNonQuery())
        End Function

        ''' <summary>
        ''' ExecuteScalar gives the first column of the first row, or Nothing when there are no
        ''' rows, which ValueOr turns into the caller's default.
        ''' </summary>
        Public Shared Function Scalar(ByVal connectionString As String, ByVal text As String, ByVal ParamArray values() As Object) As Object
            Return Run(connectionString, text, values, Function(command) command.ExecuteScalar())
        End Function

        Public Shared Function Table(ByVal connectionString As String, ByVal text As String, ByVal ParamArray values() As Object) As DataTable
            Return Run(connectionString, text, values, Function(command)
                                                              ' Filled by hand rather than with DataTable.Load, which would key the
                                                              ' table on a joined table's key and refuse the NULLs of a LEFT JOIN.
                                                              Dim rows As New DataTable()
                                                              Using reader = command.ExecuteReader()
                                                                  For i As Integer = 0 To reader.FieldCount - 1
                                                                      Dim name As String = reader.GetName(i), n As Integer = 0
                                                                      ' A repeated column name gets the first free number
                                                                      ' appended: with ID already present, n goes to 1,
                                                                      ' ID1 is free, and the column is added as ID1; a
                                                                      ' third ID becomes ID2.
                                                                      While rows.Columns.Contains(If(n = 0, name, name & n))
                                                                          n += 1
                                                                      End While
                                                                      ' Each column takes the reader's own field type, so
                                                                      ' cell values keep their database types.
                                                                      rows.Columns.Add(If(n = 0, name, name & n), reader.GetFieldType(i))
                                                                  Next
                                                                  ' The array has one slot for each column, so
                                                                  ' GetValues fills a whole row on every read.
                                                                  Dim cells(reader.FieldCount - 1) As Object
                                                                  While reader.Read()
                                                                      reader.GetValues(cells)
                                                                      rows.Rows.Add(cells)
                                                                  End While
                                                              End Using
                                                              ' Marks every row as unchanged, so a caller's later
                                                              ' change tracking sees only edits made after this
                                                              ' read.
                                                              rows.AcceptChanges()
                                                              Return rows
                                                          End Function)
        End Function

    End Class

End Namespace
