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
        Public Shared ReadOnly Connection As New OleDbConnection(Zenrerix.G("res.db.local.BaseConnectionString") & Zenrerix.G("res.db.local.path") & k.ProgramFolder & Zenrerix.G("res.db.local.format.FinalFileName"))

        ''' <summary>
        ''' The settings as the forms last read them (Settings.GetAllSettingValues).
        ''' </summary>
        Public Shared LastReadSettings As DataTable

        ''' <summary>
        ''' Compared with a hidden text before the quick-access panel's width is stored; nothing
        ''' sets it.
        ''' </summary>
        Public Shared QuickAccessPanelWidthCondition As String = ""

        ''' <summary>
        ''' The number of units in the database, which bounds the forms' per-unit tables.
        ''' </summary>
        Public Shared ReadOnly Property UnitCount As Integer
            Get
                Return CInt(Sql.Scalar(Connection.ConnectionString, "SELECT COUNT(*) FROM Unit"))
            End Get
        End Property

        ''' <summary>
        ''' The stored value of a setting, or defaultValue (empty when not given) while none is stored.
        ''' </summary>
        Public Shared Function SettingValue(ByVal key As String, Optional ByVal defaultValue As String = "") As String
            Return Settings.GetSettingValue(key, defaultValue, Connection.ConnectionString)
        End Function

        ''' <summary>
        ''' Shows a print preview of a grid's rows under the title, or of another control's picture
        ''' under it at scale percent, across the page when landscape.
        ''' </summary>
        Public Shared Sub ShowPrintPreview(ByVal control As Control, ByVal title As String, ByVal scale As Integer, ByVal landscape As Boolean)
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
            Dim printPage As PrintPageEventHandler = Sub(sender As Object, e As PrintPageEventArgs)
                                                         e.Graphics.DrawString(title, control.Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
                                                         e.Graphics.DrawImage(picture, e.MarginBounds.Left, e.MarginBounds.Top + 2 * control.Font.Height, picture.Width * scale \ 100, picture.Height * scale \ 100)
                                                     End Sub
            ' The preview shows the page drawn on a sheet of its own (100 dots an inch, an inch of margin),
            ' so it needs no printer; Print sends it to one.
            Dim sheet As New Bitmap(If(landscape, 1100, 850), If(landscape, 850, 1100))
            sheet.SetResolution(100, 100)
            Using g As Graphics = Graphics.FromImage(sheet)
                g.Clear(Color.White)
                printPage(Nothing, New PrintPageEventArgs(g, New Rectangle(100, 100, sheet.Width - 200, sheet.Height - 200), New Rectangle(Point.Empty, sheet.Size), Nothing))
            End Using
            Using document As New PrintDocument() With {.DocumentName = title}, preview As New Form() With {.Text = title, .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterParent}
                document.DefaultPageSettings.Landscape = landscape
                AddHandler document.PrintPage, printPage
                Dim bar As New ToolStrip()
                bar.Items.Add("Print", Nothing, Sub()
                                                    Using dialog As New PrintDialog() With {.Document = document, .UseEXDialog = True}
                                                        If dialog.ShowDialog(preview) = DialogResult.OK Then document.Print()
                                                    End Using
                                                End Sub)
                preview.Controls.Add(New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray})
                preview.Controls(0).Controls.Add(New PictureBox() With {.Image = sheet, .Size = sheet.Size, .Location = New Point(20, 20)})
                preview.Controls.Add(bar)
                preview.ShowDialog(control.FindForm())
            End Using
        End Sub

        Public Shared Function SettingValueWithDefault(ByVal key As String, ByVal defaultValue As String) As String
            Return SettingValue(key, defaultValue)
        End Function

    End Class

End Namespace
