Public Class widgetDuesPrint

    Private Sub widgetDuesPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WidgetMonthlyCharges1.LoadDuesCharts(True, True)
    End Sub

    Private Sub widgetDuesPrint_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the per-user key, creating it if absent, and Using closes it once the
        ' value is written.
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Zenrerix")
            ' A maximized form's Width and Height are the screen-filling size, so only the state
            ' is saved.
            If (MyBase.WindowState = FormWindowState.Maximized) Then
                key.SetValue("widgetDuesPrint", "Maximized")
            Else
                ' Saved as text like "800, 600" under the same value name.
                key.SetValue("widgetDuesPrint", String.Format("{0}, {1}", MyBase.Width, MyBase.Height))
            End If
        End Using
    End Sub

End Class
