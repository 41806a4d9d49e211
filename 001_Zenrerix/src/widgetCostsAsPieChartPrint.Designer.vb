Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class widgetCostsAsPieChartPrint
    Inherits XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WidgetCostsAsPieChart1 = New Zenrerix.widgetCostsAsPieChart()
        Me.SuspendLayout()
        '
        'WidgetCostsAsPieChart1
        '
        Me.WidgetCostsAsPieChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WidgetCostsAsPieChart1.Location = New System.Drawing.Point(0, 0)
        Me.WidgetCostsAsPieChart1.Name = "WidgetCostsAsPieChart1"
        Me.WidgetCostsAsPieChart1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgetCostsAsPieChart1.Size = New System.Drawing.Size(1064, 649)
        Me.WidgetCostsAsPieChart1.TabIndex = 0
        '
        'widgetCostsAsPieChartPrint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1064, 649)
        Me.Controls.Add(Me.WidgetCostsAsPieChart1)
        Me.MinimizeBox = False
        Me.Name = "widgetCostsAsPieChartPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نمودار هزینه‌ها در یک نگاه"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WidgetCostsAsPieChart1 As Zenrerix.widgetCostsAsPieChart
End Class
