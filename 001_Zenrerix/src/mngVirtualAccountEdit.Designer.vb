<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngVirtualAccountEdit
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
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngVirtualAccountEdit))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditInitialAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.tsActive = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtTilte = New DevExpress.XtraEditors.TextEdit()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.lcgPenalty = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditInitialAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutControl1.Controls.Add(Me.CalcEditInitialAmount)
        Me.LayoutControl1.Controls.Add(Me.tsActive)
        Me.LayoutControl1.Controls.Add(Me.txtTilte)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Location = New System.Drawing.Point(7, 7)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(724, 293, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.lcgPenalty
        Me.LayoutControl1.Size = New System.Drawing.Size(383, 149)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditInitialAmount
        '
        Me.CalcEditInitialAmount.Location = New System.Drawing.Point(3, 85)
        Me.CalcEditInitialAmount.Name = "CalcEditInitialAmount"
        Me.CalcEditInitialAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditInitialAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditInitialAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditInitialAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditInitialAmount.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditInitialAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditInitialAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditInitialAmount.Properties.MaxLength = 10
        Me.CalcEditInitialAmount.Size = New System.Drawing.Size(312, 20)
        Me.CalcEditInitialAmount.StyleController = Me.LayoutControl1
        Me.CalcEditInitialAmount.TabIndex = 96
        '
        'tsActive
        '
        Me.tsActive.Location = New System.Drawing.Point(3, 3)
        Me.tsActive.Name = "tsActive"
        Me.tsActive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tsActive.Properties.Appearance.Options.UseFont = True
        Me.tsActive.Properties.OffText = "فعال نیست"
        Me.tsActive.Properties.OnText = "فعال است"
        Me.tsActive.Size = New System.Drawing.Size(312, 30)
        Me.tsActive.StyleController = Me.LayoutControl1
        Me.tsActive.TabIndex = 96
        '
        'txtTilte
        '
        Me.txtTilte.EditValue = ""
        Me.txtTilte.Location = New System.Drawing.Point(3, 37)
        Me.txtTilte.Name = "txtTilte"
        Me.txtTilte.Size = New System.Drawing.Size(312, 20)
        Me.txtTilte.StyleController = Me.LayoutControl1
        Me.txtTilte.TabIndex = 96
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "نباید خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.txtTilte, ConditionValidationRule1)
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(3, 61)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(312, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 99
        '
        'lcgPenalty
        '
        Me.lcgPenalty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.lcgPenalty.Location = New System.Drawing.Point(0, 0)
        Me.lcgPenalty.Name = "Root"
        Me.lcgPenalty.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgPenalty.Size = New System.Drawing.Size(383, 149)
        Me.lcgPenalty.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.txtTilte
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem5.Name = "EmployeeMelliCodeLayoutControlItem"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(381, 24)
        Me.LayoutControlItem5.Text = "عنوان"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.MemoExEditComment
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 58)
        Me.LayoutControlItem4.Name = "Comment"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(381, 24)
        Me.LayoutControlItem4.Text = "توضیحات"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsActive
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(381, 34)
        Me.LayoutControlItem2.Text = "مجازی و فعال"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CalcEditInitialAmount
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(381, 65)
        Me.LayoutControlItem3.Text = "موجودی اولیه"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(62, 13)
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(270, 168)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 38)
        Me.btnSaveChanges.TabIndex = 23
        Me.btnSaveChanges.Text = "ثبت اطلاعات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(6, 168)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 38)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "خروج"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(147, 505)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(154, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(154, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "اطلاعات ذخیره شد"
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.AllowHotTrack = False
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(0, 364)
        Me.SimpleLabelItem2.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(630, 17)
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(154, 13)
        '
        'mngVirtualAccountEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(395, 209)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngVirtualAccountEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ویرایش حساب مجازی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditInitialAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTilte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lcgPenalty As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleLabelItem2 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsActive As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditInitialAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
End Class
