Imports DevExpress.XtraCharts

Partial Public Class widgetDues

    Private Const cst_ConfigKey_DashboardShowDuesChartLegend As String = "DashboardShowDuesChartLegend"
    ''' <summary>
    ''' Where widgetDuesPrint stores its size on closing: "width, height", or Maximized.
    ''' </summary>
    Private Const gAppRegPath As String = "Zenrerix"
    Private Const gRegKeyFrmDuesChartPrint As String = "widgetDuesPrint"
    Private Const gFrmDimensionState As String = "Maximized"
    Private Const gFrmDimensionStateSplitter As String = ","

    ''' <summary>
    ''' A click on a month's bar opens the dues report of that month.
    ''' </summary>
    Private Sub ChartDues_ObjectSelected(sender As Object, e As HotTrackEventArgs)
        If TypeOf e.AdditionalObject Is SeriesPoint Then
            Using frm As New rptDues
                frm.preSelectedMonth = CType(e.AdditionalObject, SeriesPoint).Argument
                frm.ShowDialog()
            End Using
        End If
    End Sub

End Class
