<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class toolsKBCorrect
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetAutoNumber As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rdrWhatToChange As DevExpress.XtraEditors.RadioGroup
    Private WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnCorrect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(toolsKBCorrect))
        Me.btnCorrect = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rdrWhatToChange = New DevExpress.XtraEditors.RadioGroup()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rdrWhatToChange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCorrect
        '
        Me.btnCorrect.Image = CType(resources.GetObject("btnCorrect.Image"), System.Drawing.Image)
        Me.btnCorrect.Location = New System.Drawing.Point(129, 118)
        Me.btnCorrect.Name = "btnCorrect"
        Me.btnCorrect.Size = New System.Drawing.Size(144, 36)
        Me.btnCorrect.TabIndex = 1
        Me.btnCorrect.Text = "اصلاح"
        Me.btnCorrect.ToolTip = "با كليک روي اين دكمه عمليات اصلاح اطلاعات در نرم افزار آغاز مي شود"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.rdrWhatToChange)
        Me.GroupControl3.Location = New System.Drawing.Point(24, 24)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(370, 88)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "نوع اصلاح"
        '
        'rdrWhatToChange
        '
        Me.rdrWhatToChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdrWhatToChange.Location = New System.Drawing.Point(2, 20)
        Me.rdrWhatToChange.Name = "rdrWhatToChange"
        Me.rdrWhatToChange.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "شماره حساب را جايگزين شناسه حساب كن"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "شناسه حساب را جايگزين شماره حساب كن")})
        Me.rdrWhatToChange.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrWhatToChange.Size = New System.Drawing.Size(366, 66)
        Me.rdrWhatToChange.TabIndex = 0
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(24, 160)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.MarqueeAnimationSpeed = 40
        Me.MarqueeProgressBarControl1.Properties.Stopped = True
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(370, 28)
        Me.MarqueeProgressBarControl1.TabIndex = 4
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(24, 207)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(96, 36)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "&اتمام"
        '
        'toolsKBCorrect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(418, 255)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCorrect)
        Me.Controls.Add(Me.GroupControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "toolsKBCorrect"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اصلاح حساب ها"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.rdrWhatToChange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
