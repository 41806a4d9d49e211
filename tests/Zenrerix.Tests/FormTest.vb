Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' What the tests of the program's forms share: a fresh database that the program's one
''' connection (A.l.Connection) points at while the test runs, with user 1 logged in, and the parts of a
''' form found by their names.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Database As New TestDatabase()
    Private ReadOnly StartConnection As String = A.l.Connection.ConnectionString

    Protected Sub New()
        A.l.Connection.ConnectionString = Database.ConnectionString
        A.k.UserId = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        A.l.Connection.ConnectionString = StartConnection
        Database.Dispose()
    End Sub

    ''' <summary>
    ''' A control of the form, at any depth, by its name.
    ''' </summary>
    Protected Shared Function Find(ByVal form As Control, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' A control or component of the form (a grid's view too), or a field of it, by the name its
    ''' designer or its code gives it.
    ''' </summary>
    Protected Shared Function Part(ByVal form As Object, ByVal name As String) As Object
        Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
        Dim field As FieldInfo = form.GetType().GetField(name, Flags)
        Return If(field IsNot Nothing, field.GetValue(form), form.GetType().GetProperty(name, Flags).GetValue(form))
    End Function

    Protected Shared Function Part(Of T)(ByVal form As Object, ByVal name As String) As T
        Return CType(Part(form, name), T)
    End Function

    ''' <summary>
    ''' The table the grid shows, which its form saves from.
    ''' </summary>
    Protected Shared Function Rows(ByVal form As Object, ByVal grid As String) As DataTable
        Return CType(Part(form, grid).DataSource, DataTable)
    End Function

    ''' <summary>
    ''' Clicks the editor's button of the index, shown or not.
    ''' </summary>
    Protected Shared Sub PressButton(ByVal editor As Control, ByVal index As Integer)
        For Each button As Button In editor.Controls.OfType(Of Button)()
            If CType(button.Tag, DevExpress.XtraEditors.Controls.EditorButton).Index = index Then GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>
    ''' Types the text into the grid's cell of the row and the column, in the cell's editor, as the
    ''' user does.
    ''' </summary>
    Protected Shared Sub TypeInCell(ByVal grid As Object, ByVal row As Integer, ByVal column As Object, ByVal text As String)
        Dim cells As DataGridView = Part(grid, "grid")
        Dim index As Integer = cells.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is column).Index
        cells.GetType().GetMethod("ShowEditor", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {row, index, text})
    End Sub

End Class
