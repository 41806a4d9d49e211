Imports Microsoft.Win32

Public Class widgetDakhlKharjPrint
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub widgetDakhlKharjPrint_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WidgetDakhlKharj1.LoadIncomeCostCharts(True)
    End Sub

    Private Sub widgetDakhlKharjPrint_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When maximized, "Max" replaces the stored size.
        If Not (Me.WindowState = FormWindowState.Maximized) Then
            ' Saved as width and height joined by "Ü", e.g. "1060Ü649"; readers must split on that
            ' character.
            Registry.CurrentUser.CreateSubKey("settings.example").SetValue("widgetDakhlKharjPrint", String.Format("{0}Ü{1}", Me.Width, Me.Height))
        Else
            Registry.CurrentUser.CreateSubKey("settings.example").SetValue("widgetDakhlKharjPrint", "Max")
        End If
    End Sub
End Class
