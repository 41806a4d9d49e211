<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optHazinehDiscountAfterPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehDiscountAfterPayment))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.chkDuesIsPaid = New DevExpress.XtraEditors.CheckEdit()
        Me.ContractorSelector1 = New ContractorSelector()
        Me.CalcEditDiscountAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.CostKindSelector1 = New CostKindSelector()
        Me.GroupSelector1 = New GroupSelector()
        Me.CalcEditPaid = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditExpenseComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerCostDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgExpense = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciCostDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDuesIsPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditDiscountAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCostDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl2.Controls.Add(Me.chkDuesIsPaid)
        Me.LayoutControl2.Controls.Add(Me.ContractorSelector1)
        Me.LayoutControl2.Controls.Add(Me.CalcEditDiscountAmount)
        Me.LayoutControl2.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.CalcEditPaid)
        Me.LayoutControl2.Controls.Add(Me.btnSave)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditExpenseComment)
        Me.LayoutControl2.Controls.Add(Me.btnCancel)
        Me.LayoutControl2.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCostDate)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(746, 294, 394, 371)
        Me.LayoutControl2.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup4
        Me.LayoutControl2.Size = New System.Drawing.Size(603, 511)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = resources.GetString("MemoEdit1.EditValue")
        Me.MemoEdit1.Location = New System.Drawing.Point(9, 35)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(169, 337)
        Me.MemoEdit1.StyleController = Me.LayoutControl2
        Me.MemoEdit1.TabIndex = 96
        '
        'chkDuesIsPaid
        '
        Me.chkDuesIsPaid.Location = New System.Drawing.Point(199, 344)
        Me.chkDuesIsPaid.Name = "chkDuesIsPaid"
        Me.chkDuesIsPaid.Properties.Caption = ""
        Me.chkDuesIsPaid.Size = New System.Drawing.Size(300, 19)
        Me.chkDuesIsPaid.StyleController = Me.LayoutControl2
        Me.chkDuesIsPaid.TabIndex = 95
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.CanAdd = True
        Me.ContractorSelector1.CanClear = True
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.Location = New System.Drawing.Point(199, 176)
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.ReadOnly = True
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Size = New System.Drawing.Size(300, 28)
        Me.ContractorSelector1.TabIndex = 94
        '
        'CalcEditDiscountAmount
        '
        Me.CalcEditDiscountAmount.Location = New System.Drawing.Point(199, 308)
        Me.CalcEditDiscountAmount.Name = "CalcEditDiscountAmount"
        Me.CalcEditDiscountAmount.Properties.Appearance.Font = New System.Drawing.Font("", 12.0!)
        Me.CalcEditDiscountAmount.Properties.Appearance.Options.UseFont = True
        Me.CalcEditDiscountAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditDiscountAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditDiscountAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditDiscountAmount.Properties.Mask.EditMask = ""
        Me.CalcEditDiscountAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditDiscountAmount.Properties.MaxLength = 12
        Me.CalcEditDiscountAmount.Size = New System.Drawing.Size(300, 32)
        Me.CalcEditDiscountAmount.StyleController = Me.LayoutControl2
        Me.CalcEditDiscountAmount.TabIndex = 92
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = ""
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditDiscountAmount, ConditionValidationRule1)
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = False
        Me.CostKindSelector1.CanManage = True
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(199, 42)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = True
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(300, 28)
        Me.CostKindSelector1.TabIndex = 93
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(199, 108)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = True
        Me.GroupSelector1.Size = New System.Drawing.Size(300, 28)
        Me.GroupSelector1.TabIndex = 92
        '
        'CalcEditPaid
        '
        Me.CalcEditPaid.Location = New System.Drawing.Point(199, 233)
        Me.CalcEditPaid.Name = "CalcEditPaid"
        Me.CalcEditPaid.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditPaid.Properties.Mask.EditMask = ""
        Me.CalcEditPaid.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaid.Properties.MaxLength = 10
        Me.CalcEditPaid.Properties.ReadOnly = True
        Me.CalcEditPaid.Size = New System.Drawing.Size(300, 20)
        Me.CalcEditPaid.StyleController = Me.LayoutControl2
        Me.CalcEditPaid.TabIndex = 4
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(442, 469)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(157, 38)
        Me.btnSave.StyleController = Me.LayoutControl2
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = ""
        '
        'MemoExEditExpenseComment
        '
        Me.MemoExEditExpenseComment.Location = New System.Drawing.Point(199, 208)
        Me.MemoExEditExpenseComment.Name = "MemoExEditExpenseComment"
        Me.MemoExEditExpenseComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditExpenseComment.Properties.ReadOnly = True
        Me.MemoExEditExpenseComment.Properties.ShowIcon = False
        Me.MemoExEditExpenseComment.Size = New System.Drawing.Size(300, 20)
        Me.MemoExEditExpenseComment.StyleController = Me.LayoutControl2
        Me.MemoExEditExpenseComment.TabIndex = 84
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(4, 469)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 38)
        Me.btnCancel.StyleController = Me.LayoutControl2
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = ""
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Location = New System.Drawing.Point(199, 140)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Font = New System.Drawing.Font("", 12.0!)
        Me.CalcEditCostValue.Properties.Appearance.Options.UseFont = True
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditCostValue.Properties.Mask.EditMask = ""
        Me.CalcEditCostValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCostValue.Properties.MaxLength = 15
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(300, 32)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl2
        Me.CalcEditCostValue.TabIndex = 1
        '
        'PersianDatePickerCostDate
        '
        Me.PersianDatePickerCostDate.EnterMoveNextControl = False
        Me.PersianDatePickerCostDate.LoadEmpty = False
        Me.PersianDatePickerCostDate.Location = New System.Drawing.Point(199, 74)
        Me.PersianDatePickerCostDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostDate.Name = "PersianDatePickerCostDate"
        Me.PersianDatePickerCostDate.ReadOnly = True
        Me.PersianDatePickerCostDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostDate.Serial = ""
        Me.PersianDatePickerCostDate.Size = New System.Drawing.Size(300, 30)
        Me.PersianDatePickerCostDate.TabIndex = 2
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("", 9.75!)
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceItemCaption.Font = New System.Drawing.Font("", 9.75!)
        Me.LayoutControlGroup4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup4.CustomizationFormText = ""
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.lcgExpense, Me.EmptySpaceItem3, Me.LayoutControlItem8, Me.EmptySpaceItem4, Me.LayoutControlGroup1, Me.LayoutControlGroup2})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(603, 511)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnCancel
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 465)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(109, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lcgExpense
        '
        Me.lcgExpense.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciCostDate, Me.LayoutControlItem15, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem12, Me.LayoutControlItem3, Me.LayoutControlItem13})
        Me.lcgExpense.Location = New System.Drawing.Point(183, 0)
        Me.lcgExpense.Name = "lcgExpense"
        Me.lcgExpense.Size = New System.Drawing.Size(416, 266)
        Me.lcgExpense.Text = ""
        '
        'lciCostDate
        '
        Me.lciCostDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCostDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCostDate.Control = Me.PersianDatePickerCostDate
        Me.lciCostDate.CustomizationFormText = ""
        Me.lciCostDate.Location = New System.Drawing.Point(0, 32)
        Me.lciCostDate.Name = "lciCostDate"
        Me.lciCostDate.Size = New System.Drawing.Size(392, 34)
        Me.lciCostDate.Text = ""
        Me.lciCostDate.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciCostDate.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.MemoExEditExpenseComment
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 166)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(392, 25)
        Me.LayoutControlItem15.Text = ""
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CalcEditPaid
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 191)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(392, 25)
        Me.LayoutControlItem7.Text = ""
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.CostKindSelector1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(142, 32)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(392, 32)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = ""
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.GroupSelector1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(392, 32)
        Me.LayoutControlItem12.Text = ""
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.CalcEditCostValue
        Me.LayoutControlItem3.CustomizationFormText = ""
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(392, 36)
        Me.LayoutControlItem3.Text = ""
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.ContractorSelector1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 134)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(392, 32)
        Me.LayoutControlItem13.Text = ""
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(85, 21)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 377)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(599, 88)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnSave
        Me.LayoutControlItem8.Location = New System.Drawing.Point(438, 465)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(161, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(109, 465)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(329, 42)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(183, 266)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(416, 111)
        Me.LayoutControlGroup1.Text = ""
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.CalcEditDiscountAmount
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(392, 36)
        Me.LayoutControlItem1.Text = ""
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chkDuesIsPaid
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 36)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(392, 25)
        Me.LayoutControlItem2.Text = ""
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(85, 21)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CaptionImage = CType(resources.GetObject("LayoutControlGroup2.CaptionImage"), System.Drawing.Image)
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(183, 377)
        Me.LayoutControlGroup2.Text = ""
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.MemoEdit1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(173, 341)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'optHazinehDiscountAfterPayment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(603, 511)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "optHazinehDiscountAfterPayment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDuesIsPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditDiscountAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCostDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PersianDatePickerCostDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCostDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgExpense As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MemoExEditExpenseComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditPaid As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostKindSelector1 As CostKindSelector
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditDiscountAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ContractorSelector1 As ContractorSelector
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkDuesIsPaid As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Private WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
