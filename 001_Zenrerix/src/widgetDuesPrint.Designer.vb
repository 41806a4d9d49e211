<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class widgetDuesPrint
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.WidgetMonthlyCharges1 = New Zenrerix.widgetDues()
        Me.SuspendLayout()
        '
        'WidgetMonthlyCharges1
        '
        Me.WidgetMonthlyCharges1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WidgetMonthlyCharges1.Location = New System.Drawing.Point(0, 0)
        Me.WidgetMonthlyCharges1.Name = "WidgetMonthlyCharges1"
        Me.WidgetMonthlyCharges1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgetMonthlyCharges1.Size = New System.Drawing.Size(1054, 649)
        Me.WidgetMonthlyCharges1.TabIndex = 0
        '
        'widgetDuesPrint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1054, 649)
        Me.Controls.Add(Me.WidgetMonthlyCharges1)
        Me.MinimizeBox = False
        Me.Name = "widgetDuesPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ارسال پیامک به گروهی از مشترکان"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WidgetMonthlyCharges1 As widgetDues
End Class
