<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optTransferCredit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optTransferCredit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtNewCreditTarget = New DevExpress.XtraEditors.TextEdit()
        Me.txtOldCreditTarget = New DevExpress.XtraEditors.TextEdit()
        Me.PersonSelectorTarget = New Zenrerix.PersonSelector()
        Me.PersonSelectorSource = New Zenrerix.PersonSelector()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTransfer = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtNewCreditSource = New DevExpress.XtraEditors.TextEdit()
        Me.txtOldCreditSource = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtNewCreditTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOldCreditTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewCreditSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOldCreditSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.txtNewCreditTarget)
        Me.LayoutControl1.Controls.Add(Me.txtOldCreditTarget)
        Me.LayoutControl1.Controls.Add(Me.PersonSelectorTarget)
        Me.LayoutControl1.Controls.Add(Me.PersonSelectorSource)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnTransfer)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.txtNewCreditSource)
        Me.LayoutControl1.Controls.Add(Me.txtOldCreditSource)
        Me.LayoutControl1.Controls.Add(Me.CalcEditAmount)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(492, 339)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtNewCreditTarget
        '
        Me.txtNewCreditTarget.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewCreditTarget.EditValue = ""
        Me.txtNewCreditTarget.Location = New System.Drawing.Point(4, 108)
        Me.txtNewCreditTarget.Name = "txtNewCreditTarget"
        Me.txtNewCreditTarget.Properties.Mask.EditMask = "n0"
        Me.txtNewCreditTarget.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNewCreditTarget.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNewCreditTarget.Properties.MaxLength = 20
        Me.txtNewCreditTarget.Properties.ReadOnly = True
        Me.txtNewCreditTarget.Size = New System.Drawing.Size(162, 20)
        Me.txtNewCreditTarget.StyleController = Me.LayoutControl1
        Me.txtNewCreditTarget.TabIndex = 89
        '
        'txtOldCreditTarget
        '
        Me.txtOldCreditTarget.EditValue = "0"
        Me.txtOldCreditTarget.Enabled = False
        Me.txtOldCreditTarget.Location = New System.Drawing.Point(4, 36)
        Me.txtOldCreditTarget.Name = "txtOldCreditTarget"
        Me.txtOldCreditTarget.Properties.Mask.EditMask = "n0"
        Me.txtOldCreditTarget.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOldCreditTarget.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOldCreditTarget.Properties.MaxLength = 20
        Me.txtOldCreditTarget.Size = New System.Drawing.Size(162, 20)
        Me.txtOldCreditTarget.StyleController = Me.LayoutControl1
        Me.txtOldCreditTarget.TabIndex = 89
        '
        'PersonSelectorTarget
        '
        Me.PersonSelectorTarget.CanAdd = False
        Me.PersonSelectorTarget.CanClear = False
        Me.PersonSelectorTarget.EditValue = 0
        Me.PersonSelectorTarget.Location = New System.Drawing.Point(4, 4)
        Me.PersonSelectorTarget.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelectorTarget.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelectorTarget.Name = "PersonSelectorTarget"
        Me.PersonSelectorTarget.ReadOnly = False
        Me.PersonSelectorTarget.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelectorTarget.ShowBankAccountColumn = True
        Me.PersonSelectorTarget.ShowUnitCodeColumn = True
        Me.PersonSelectorTarget.Size = New System.Drawing.Size(162, 28)
        Me.PersonSelectorTarget.TabIndex = 89
        Me.PersonSelectorTarget.WithUnknown = False
        '
        'PersonSelectorSource
        '
        Me.PersonSelectorSource.CanAdd = False
        Me.PersonSelectorSource.CanClear = False
        Me.PersonSelectorSource.EditValue = 0
        Me.PersonSelectorSource.Location = New System.Drawing.Point(248, 4)
        Me.PersonSelectorSource.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelectorSource.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelectorSource.Name = "PersonSelectorSource"
        Me.PersonSelectorSource.ReadOnly = False
        Me.PersonSelectorSource.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelectorSource.ShowBankAccountColumn = True
        Me.PersonSelectorSource.ShowUnitCodeColumn = True
        Me.PersonSelectorSource.Size = New System.Drawing.Size(162, 28)
        Me.PersonSelectorSource.TabIndex = 84
        Me.PersonSelectorSource.WithUnknown = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 297)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "انصراف"
        '
        'btnTransfer
        '
        Me.btnTransfer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTransfer.Image = CType(resources.GetObject("btnTransfer.Image"), System.Drawing.Image)
        Me.btnTransfer.Location = New System.Drawing.Point(147, 132)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(240, 38)
        Me.btnTransfer.StyleController = Me.LayoutControl1
        Me.btnTransfer.TabIndex = 10
        Me.btnTransfer.Text = "انتقال"
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(147, 84)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(162, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 9
        '
        'txtNewCreditSource
        '
        Me.txtNewCreditSource.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewCreditSource.EditValue = ""
        Me.txtNewCreditSource.Location = New System.Drawing.Point(248, 108)
        Me.txtNewCreditSource.Name = "txtNewCreditSource"
        Me.txtNewCreditSource.Properties.Mask.EditMask = "n0"
        Me.txtNewCreditSource.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNewCreditSource.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNewCreditSource.Properties.MaxLength = 20
        Me.txtNewCreditSource.Properties.ReadOnly = True
        Me.txtNewCreditSource.Size = New System.Drawing.Size(162, 20)
        Me.txtNewCreditSource.StyleController = Me.LayoutControl1
        Me.txtNewCreditSource.TabIndex = 8
        '
        'txtOldCreditSource
        '
        Me.txtOldCreditSource.EditValue = "0"
        Me.txtOldCreditSource.Enabled = False
        Me.txtOldCreditSource.Location = New System.Drawing.Point(248, 36)
        Me.txtOldCreditSource.Name = "txtOldCreditSource"
        Me.txtOldCreditSource.Properties.Mask.EditMask = "n0"
        Me.txtOldCreditSource.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOldCreditSource.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOldCreditSource.Properties.MaxLength = 20
        Me.txtOldCreditSource.Size = New System.Drawing.Size(162, 20)
        Me.txtOldCreditSource.StyleController = Me.LayoutControl1
        Me.txtOldCreditSource.TabIndex = 3
        '
        'CalcEditAmount
        '
        Me.CalcEditAmount.Location = New System.Drawing.Point(147, 60)
        Me.CalcEditAmount.Name = "CalcEditAmount"
        Me.CalcEditAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditAmount.Properties.Mask.EditMask = "###,###,###,###,##0 ریال"
        Me.CalcEditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditAmount.Properties.MaxLength = 10
        Me.CalcEditAmount.Size = New System.Drawing.Size(162, 20)
        Me.CalcEditAmount.StyleController = Me.LayoutControl1
        Me.CalcEditAmount.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "لطفا مبلغ را وارد کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditAmount, ConditionValidationRule1)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.EmptySpaceItem3, Me.LayoutControlItem9, Me.EmptySpaceItem2, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.LayoutControlItem10, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem13, Me.LayoutControlItem1, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.EmptySpaceItem4, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.EmptySpaceItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(492, 339)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnClose
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 293)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(120, 293)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(368, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtNewCreditSource
        Me.LayoutControlItem9.CustomizationFormText = "موجودی جدید"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(244, 104)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem9.Text = "موجودی جدید"
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(75, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 170)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(488, 123)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PersonSelectorSource
        Me.LayoutControlItem2.Location = New System.Drawing.Point(244, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(244, 32)
        Me.LayoutControlItem2.Text = "اعتبار از طرف"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CalcEditAmount
        Me.LayoutControlItem5.CustomizationFormText = "مبلغ"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(143, 56)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem5.Text = "مبلغ انتقال"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.MemoExEditComment
        Me.LayoutControlItem10.CustomizationFormText = "توضیحات"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(143, 80)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem10.Text = "توضیحات"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtOldCreditSource
        Me.LayoutControlItem3.CustomizationFormText = "موجودی"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(244, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem3.Text = "موجودی"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PersonSelectorTarget
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(244, 32)
        Me.LayoutControlItem4.Text = "اعتبار به طرف"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnTransfer
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(143, 128)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(244, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtOldCreditTarget
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem1.Text = "موجودی"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(75, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtNewCreditTarget
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem6.Text = "موجودی جدید"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(75, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(387, 56)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(101, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 56)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(143, 24)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(387, 80)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(101, 24)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 80)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(143, 24)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(387, 128)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(101, 42)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 128)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(143, 42)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(78, 202)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(342, 40)
        Me.FlyoutPanel1.TabIndex = 88
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Persia1ha-team", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(342, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "نتیجه پیام"
        '
        'optTransferCredit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(492, 339)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optTransferCredit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "انتقال اعتبار"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtNewCreditTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOldCreditTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewCreditSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOldCreditSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNewCreditSource As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOldCreditSource As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents CalcEditAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PersonSelectorSource As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelectorTarget As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNewCreditTarget As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOldCreditTarget As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
End Class
