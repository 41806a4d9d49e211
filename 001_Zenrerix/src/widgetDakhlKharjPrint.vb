Imports Microsoft.Win32

Public Class widgetDakhlKharjPrint
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub widgetDakhlKharjPrint_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WidgetDakhlKharj1.LoadIncomeCostCharts(True)
    End Sub

    Private Sub widgetDakhlKharjPrint_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When maximized, "Maximum" replaces the stored size.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("AppSettings")
            If Not (Me.WindowState = FormWindowState.Maximized) Then
                ' Saved as width and height joined by "~", e.g. "1060~649", where the chart's expand
                ' button reads it.
                key.SetValue("sizeOfPrintPreviewDakhlKharjChart", String.Format("{0}~{1}", Me.Width, Me.Height))
            Else
                key.SetValue("sizeOfPrintPreviewDakhlKharjChart", "Maximum")
            End If
        End Using
    End Sub
End Class
