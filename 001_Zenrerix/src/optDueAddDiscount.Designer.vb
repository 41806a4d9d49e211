<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueAddDiscount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueAddDiscount))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditDiscountAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.btnAddDiscount = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditNotPaidAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditDiscountAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditNotPaidAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 197)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.CalcEditDiscountAmount)
        Me.LayoutControl1.Controls.Add(Me.btnAddDiscount)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditNotPaidAmount)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(283, 247)
        Me.LayoutControl1.TabIndex = 45
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditDiscountAmount
        '
        Me.CalcEditDiscountAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditDiscountAmount.Location = New System.Drawing.Point(12, 36)
        Me.CalcEditDiscountAmount.Name = "CalcEditDiscountAmount"
        Me.CalcEditDiscountAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditDiscountAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditDiscountAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditDiscountAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditDiscountAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditDiscountAmount.Size = New System.Drawing.Size(174, 20)
        Me.CalcEditDiscountAmount.StyleController = Me.LayoutControl1
        Me.CalcEditDiscountAmount.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule1.ErrorText = "لطفا ابتدا تعداد جلسه را تعیین نمایید"
        ConditionValidationRule1.Value1 = 0R
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditDiscountAmount, ConditionValidationRule1)
        '
        'btnAddDiscount
        '
        Me.btnAddDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddDiscount.Image = CType(resources.GetObject("btnAddDiscount.Image"), System.Drawing.Image)
        Me.btnAddDiscount.Location = New System.Drawing.Point(178, 197)
        Me.btnAddDiscount.Name = "btnAddDiscount"
        Me.btnAddDiscount.Size = New System.Drawing.Size(93, 38)
        Me.btnAddDiscount.StyleController = Me.LayoutControl1
        Me.btnAddDiscount.TabIndex = 4
        Me.btnAddDiscount.Text = "تایید"
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 94)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(174, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 2
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 60)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "PersianDatePickerDate"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(174, 30)
        Me.PersianDatePickerDate.TabIndex = 1
        '
        'CalcEditNotPaidAmount
        '
        Me.CalcEditNotPaidAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditNotPaidAmount.Location = New System.Drawing.Point(12, 12)
        Me.CalcEditNotPaidAmount.Name = "CalcEditNotPaidAmount"
        Me.CalcEditNotPaidAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditNotPaidAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditNotPaidAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditNotPaidAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditNotPaidAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditNotPaidAmount.Properties.ReadOnly = True
        Me.CalcEditNotPaidAmount.Size = New System.Drawing.Size(174, 20)
        Me.CalcEditNotPaidAmount.StyleController = Me.LayoutControl1
        Me.CalcEditNotPaidAmount.TabIndex = 6
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAmount, Me.lciDate, Me.lciComment, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(283, 247)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciAmount
        '
        Me.lciAmount.Control = Me.CalcEditNotPaidAmount
        Me.lciAmount.Location = New System.Drawing.Point(0, 0)
        Me.lciAmount.Name = "lciAmount"
        Me.lciAmount.Size = New System.Drawing.Size(263, 24)
        Me.lciAmount.Text = "مبلغ باقی مانده"
        Me.lciAmount.TextSize = New System.Drawing.Size(82, 13)
        '
        'lciDate
        '
        Me.lciDate.Control = Me.PersianDatePickerDate
        Me.lciDate.Location = New System.Drawing.Point(0, 48)
        Me.lciDate.Name = "lciMiladiStartDate"
        Me.lciDate.Size = New System.Drawing.Size(263, 34)
        Me.lciDate.Text = "تاریخ"
        Me.lciDate.TextSize = New System.Drawing.Size(82, 13)
        Me.lciDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciComment
        '
        Me.lciComment.Control = Me.MemoExEditComment
        Me.lciComment.Location = New System.Drawing.Point(0, 82)
        Me.lciComment.Name = "layoutControlItem7"
        Me.lciComment.Size = New System.Drawing.Size(263, 24)
        Me.lciComment.Text = "توضیحات"
        Me.lciComment.TextSize = New System.Drawing.Size(82, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 185)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnAddDiscount
        Me.LayoutControlItem8.Location = New System.Drawing.Point(166, 185)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(97, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(85, 185)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(81, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 106)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(263, 79)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CalcEditDiscountAmount
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(263, 24)
        Me.LayoutControlItem1.Text = "مقدار تخفیف"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(82, 13)
        '
        'optDueAddDiscount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(283, 247)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDueAddDiscount"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "افزودن پرداخت"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditDiscountAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditNotPaidAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents CalcEditNotPaidAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnAddDiscount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciComment As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CalcEditDiscountAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
