Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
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

        ''' <summary>
        ''' Shows a print preview of a grid's rows under the title, or of another control's picture
        ''' under it at scale percent, across the page when landscape.
        ''' </summary>
        Public Shared Sub lwb(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
            Dim grid As GridControl = TryCast(control, GridControl)
            If grid IsNot Nothing Then
                Dim caption As String = grid.MainView.ViewCaption
                grid.MainView.ViewCaption = title
                grid.ShowPrintPreview()
                grid.MainView.ViewCaption = caption
                Return
            End If
            Dim picture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
            Using document As New PrintDocument() With {.DocumentName = title}, preview As New PrintPreviewDialog() With {.Document = document}
                document.DefaultPageSettings.Landscape = landscape
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   e.Graphics.DrawString(title, control.Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
                                                   e.Graphics.DrawImage(picture, e.MarginBounds.Left, e.MarginBounds.Top + 2 * control.Font.Height, picture.Width * scale \ 100, picture.Height * scale \ 100)
                                               End Sub
                preview.ShowDialog(control.FindForm())
            End Using
        End Sub

        Public Shared Function lwd(ByVal key As String, ByVal defaultValue As String) As String
            Return lwc(key, defaultValue)
        End Function

    End Class

End Namespace
