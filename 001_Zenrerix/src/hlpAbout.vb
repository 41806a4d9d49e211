' An about window that fades in, shows the program's title and version, closes when clicked, and
' opens a web page from its hyperlink label.
Imports DevExpress.Utils

Public Class hlpAbout

    ''' <summary>
    ''' Handles the form's own Click event, so a click on the form surface closes the window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 0.1 until opacity reaches 1.0, then the timer stops itself; starting from
        ' 0.0, this takes ten ticks.
        If Me.Opacity < 1.0 Then
            Me.Opacity = Me.Opacity + 0.1
        Else
            Me.Timer1.Enabled = False
        End If
    End Sub


    Private Sub hlpAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImageLayout = ImageLayout.None
        Label1.Text = ProgramInfo.VersionTitle + " " + ProgramInfo.VersionNumber + "   09120000000"
    End Sub


    Private Sub HyperlinkLabelControlDALDEVIK_HyperlinkClick(ByVal sender As System.Object, ByVal e As DevExpress.Utils.HyperlinkClickEventArgs) Handles HyperlinkLabelControlDALDEVIK.HyperlinkClick
        Try
            ' If opening the address through the system's default handler throws, it falls back to
            ' launching Internet Explorer from the Program Files folder.
            System.Diagnostics.Process.Start("http://www.vendor.example")
        Catch ex As Exception
            System.Diagnostics.Process.Start(Environment.GetEnvironmentVariable("ProgramFiles") + "\Internet Explorer\iexplore.exe", "http://www.vendor.example")
        End Try
    End Sub
End Class
