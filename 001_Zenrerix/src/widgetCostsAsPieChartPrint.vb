Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Public Class widgetCostsAsPieChartPrint
    Inherits XtraForm

#Region " Form closing data persist "

    Private Sub closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
            If WindowState = FormWindowState.Maximized Then
                ' One value, where the chart's expand button reads it, holds either "Maximize" or a size
                ' string such as "1064;649".
                key.SetValue("widgetCostsAsPieChart", ("Maximize"))
            Else
                ' Width and Height give the outer form size, not ClientSize.
                key.SetValue("widgetCostsAsPieChart", (String.Format("{0};{1}", Width, Height)))
            End If
        End Using
    End Sub

    Private Sub formLoad(sender As Object, e As EventArgs) Handles Me.Load
        WidgetCostsAsPieChart1.LoadCostsCharts(True)
    End Sub

#End Region

End Class
