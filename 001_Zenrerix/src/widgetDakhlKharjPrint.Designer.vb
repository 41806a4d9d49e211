<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class widgetDakhlKharjPrint
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents WidgetDakhlKharj1 As widgetDakhlKharj

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WidgetDakhlKharj1 = New Zenrerix.widgetDakhlKharj()
        Me.SuspendLayout()
        '
        'WidgetDakhlKharj1
        '
        Me.WidgetDakhlKharj1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WidgetDakhlKharj1.Location = New System.Drawing.Point(0, 0)
        Me.WidgetDakhlKharj1.Margin = New System.Windows.Forms.Padding(0)
        Me.WidgetDakhlKharj1.Name = "WidgetDakhlKharj1"
        Me.WidgetDakhlKharj1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WidgetDakhlKharj1.Size = New System.Drawing.Size(1060, 649)
        Me.WidgetDakhlKharj1.TabIndex = 0
        '
        'widgetDakhlKharjPrint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1060, 649)
        Me.Controls.Add(Me.WidgetDakhlKharj1)
        Me.MinimizeBox = False
        Me.Name = "widgetDakhlKharjPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش موجر"
        Me.ResumeLayout(False)

    End Sub
End Class
