<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupSelector
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.cmbGroups = New DevExpress.XtraEditors.ImageComboBoxEdit
        CType(Me.cmbGroups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbGroups
        '
        Me.cmbGroups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbGroups.Location = New System.Drawing.Point(0, 0)
        Me.cmbGroups.Name = "cmbGroups"
        Me.cmbGroups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.cmbGroups.Properties.Appearance.Options.UseFont = True
        Me.cmbGroups.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroups.Properties.Sorted = True
        Me.cmbGroups.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbGroups.Size = New System.Drawing.Size(179, 28)
        Me.cmbGroups.TabIndex = 3
        '
        'GroupSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.cmbGroups)
        Me.Name = "GroupSelector"
        Me.Size = New System.Drawing.Size(179, 28)
        CType(Me.cmbGroups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbGroups As DevExpress.XtraEditors.ImageComboBoxEdit

End Class
