<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueSplit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueSplit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.spnedt2ndDuePortion = New DevExpress.XtraEditors.SpinEdit()
        Me.spnedt1stDuePortion = New DevExpress.XtraEditors.SpinEdit()
        Me.chkCalcByRation = New DevExpress.XtraEditors.CheckEdit()
        Me.MemoExEditComment2 = New DevExpress.XtraEditors.MemoExEdit()
        Me.MemoExEditComment1 = New DevExpress.XtraEditors.MemoExEdit()
        Me.CalcEditValue2 = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEditValue1 = New DevExpress.XtraEditors.CalcEdit()
        Me.PersonSelectorPart2 = New Zenrerix.PersonSelector()
        Me.PersonSelectorPart1 = New Zenrerix.PersonSelector()
        Me.UnitSelector1 = New Zenrerix.UnitSelector()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.txtAdditionalTitle = New DevExpress.XtraEditors.TextEdit()
        Me.DuesKindSelector1 = New Zenrerix.DuesKindSelector()
        Me.btnSplit = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditValue = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgPart1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci1stDuePortion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci2ndDuePortion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.spnedt2ndDuePortion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedt1stDuePortion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcByRation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci1stDuePortion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci2ndDuePortion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 398)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(170, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.spnedt2ndDuePortion)
        Me.LayoutControl1.Controls.Add(Me.spnedt1stDuePortion)
        Me.LayoutControl1.Controls.Add(Me.chkCalcByRation)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment2)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment1)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue2)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue1)
        Me.LayoutControl1.Controls.Add(Me.PersonSelectorPart2)
        Me.LayoutControl1.Controls.Add(Me.PersonSelectorPart1)
        Me.LayoutControl1.Controls.Add(Me.UnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.txtAdditionalTitle)
        Me.LayoutControl1.Controls.Add(Me.DuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnSplit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(464, 448)
        Me.LayoutControl1.TabIndex = 45
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'spnedt2ndDuePortion
        '
        Me.spnedt2ndDuePortion.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedt2ndDuePortion.Location = New System.Drawing.Point(12, 297)
        Me.spnedt2ndDuePortion.Name = "spnedt2ndDuePortion"
        Me.spnedt2ndDuePortion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnedt2ndDuePortion.Properties.IsFloatValue = False
        Me.spnedt2ndDuePortion.Properties.Mask.EditMask = "######"
        Me.spnedt2ndDuePortion.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnedt2ndDuePortion.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedt2ndDuePortion.Size = New System.Drawing.Size(143, 20)
        Me.spnedt2ndDuePortion.StyleController = Me.LayoutControl1
        Me.spnedt2ndDuePortion.TabIndex = 104
        '
        'spnedt1stDuePortion
        '
        Me.spnedt1stDuePortion.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedt1stDuePortion.Location = New System.Drawing.Point(234, 297)
        Me.spnedt1stDuePortion.Name = "spnedt1stDuePortion"
        Me.spnedt1stDuePortion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnedt1stDuePortion.Properties.IsFloatValue = False
        Me.spnedt1stDuePortion.Properties.Mask.EditMask = "######"
        Me.spnedt1stDuePortion.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnedt1stDuePortion.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedt1stDuePortion.Size = New System.Drawing.Size(143, 20)
        Me.spnedt1stDuePortion.StyleController = Me.LayoutControl1
        Me.spnedt1stDuePortion.TabIndex = 103
        '
        'chkCalcByRation
        '
        Me.chkCalcByRation.Location = New System.Drawing.Point(12, 274)
        Me.chkCalcByRation.Name = "chkCalcByRation"
        Me.chkCalcByRation.Properties.Caption = "محاسبات بر مبنای نسبت ابتدا به انتهای پرداخت:"
        Me.chkCalcByRation.Size = New System.Drawing.Size(440, 19)
        Me.chkCalcByRation.StyleController = Me.LayoutControl1
        Me.chkCalcByRation.TabIndex = 102
        '
        'MemoExEditComment2
        '
        Me.MemoExEditComment2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment2.Location = New System.Drawing.Point(17, 245)
        Me.MemoExEditComment2.Name = "MemoExEditComment2"
        Me.MemoExEditComment2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment2.Properties.ShowIcon = False
        Me.MemoExEditComment2.Size = New System.Drawing.Size(158, 20)
        Me.MemoExEditComment2.StyleController = Me.LayoutControl1
        Me.MemoExEditComment2.TabIndex = 46
        '
        'MemoExEditComment1
        '
        Me.MemoExEditComment1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment1.Location = New System.Drawing.Point(239, 245)
        Me.MemoExEditComment1.Name = "MemoExEditComment1"
        Me.MemoExEditComment1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment1.Properties.ShowIcon = False
        Me.MemoExEditComment1.Size = New System.Drawing.Size(158, 20)
        Me.MemoExEditComment1.StyleController = Me.LayoutControl1
        Me.MemoExEditComment1.TabIndex = 46
        '
        'CalcEditValue2
        '
        Me.CalcEditValue2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValue2.Location = New System.Drawing.Point(17, 221)
        Me.CalcEditValue2.Name = "CalcEditValue2"
        Me.CalcEditValue2.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue2.Properties.Mask.EditMask = "n0"
        Me.CalcEditValue2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValue2.Size = New System.Drawing.Size(158, 20)
        Me.CalcEditValue2.StyleController = Me.LayoutControl1
        Me.CalcEditValue2.TabIndex = 46
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule1.ErrorText = "تکمیل این مقدار الزامی است"
        ConditionValidationRule1.Value1 = 0.0R
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditValue2, ConditionValidationRule1)
        '
        'CalcEditValue1
        '
        Me.CalcEditValue1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValue1.Location = New System.Drawing.Point(239, 221)
        Me.CalcEditValue1.Name = "CalcEditValue1"
        Me.CalcEditValue1.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue1.Properties.Mask.EditMask = "n0"
        Me.CalcEditValue1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValue1.Size = New System.Drawing.Size(158, 20)
        Me.CalcEditValue1.StyleController = Me.LayoutControl1
        Me.CalcEditValue1.TabIndex = 46
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule2.ErrorText = "تکمیل این مقدار الزامی است"
        ConditionValidationRule2.Value1 = 0.0R
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditValue1, ConditionValidationRule2)
        '
        'PersonSelectorPart2
        '
        Me.PersonSelectorPart2.CanAdd = False
        Me.PersonSelectorPart2.CanClear = True
        Me.PersonSelectorPart2.EditValue = 0
        Me.PersonSelectorPart2.Location = New System.Drawing.Point(17, 189)
        Me.PersonSelectorPart2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelectorPart2.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelectorPart2.Name = "PersonSelectorPart2"
        Me.PersonSelectorPart2.ReadOnly = False
        Me.PersonSelectorPart2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelectorPart2.ShowBankAccountColumn = False
        Me.PersonSelectorPart2.ShowUnitCodeColumn = False
        Me.PersonSelectorPart2.Size = New System.Drawing.Size(158, 28)
        Me.PersonSelectorPart2.TabIndex = 101
        Me.PersonSelectorPart2.WithUnknown = False
        '
        'PersonSelectorPart1
        '
        Me.PersonSelectorPart1.CanAdd = False
        Me.PersonSelectorPart1.CanClear = True
        Me.PersonSelectorPart1.EditValue = 0
        Me.PersonSelectorPart1.Location = New System.Drawing.Point(239, 189)
        Me.PersonSelectorPart1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelectorPart1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelectorPart1.Name = "PersonSelectorPart1"
        Me.PersonSelectorPart1.ReadOnly = False
        Me.PersonSelectorPart1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelectorPart1.ShowBankAccountColumn = False
        Me.PersonSelectorPart1.ShowUnitCodeColumn = False
        Me.PersonSelectorPart1.Size = New System.Drawing.Size(158, 28)
        Me.PersonSelectorPart1.TabIndex = 100
        Me.PersonSelectorPart1.WithUnknown = False
        '
        'UnitSelector1
        '
        Me.UnitSelector1.CanClear = True
        Me.UnitSelector1.EditValue = 0
        Me.UnitSelector1.Location = New System.Drawing.Point(12, 68)
        Me.UnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.UnitSelector1.Name = "UnitSelector1"
        Me.UnitSelector1.ReadOnly = True
        Me.UnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UnitSelector1.Size = New System.Drawing.Size(365, 28)
        Me.UnitSelector1.TabIndex = 99
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 134)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = True
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(365, 28)
        Me.PersonSelector1.TabIndex = 98
        Me.PersonSelector1.WithUnknown = False
        '
        'txtAdditionalTitle
        '
        Me.txtAdditionalTitle.Location = New System.Drawing.Point(12, 44)
        Me.txtAdditionalTitle.Name = "txtAdditionalTitle"
        Me.txtAdditionalTitle.Properties.ReadOnly = True
        Me.txtAdditionalTitle.Size = New System.Drawing.Size(365, 20)
        Me.txtAdditionalTitle.StyleController = Me.LayoutControl1
        Me.txtAdditionalTitle.TabIndex = 97
        '
        'DuesKindSelector1
        '
        Me.DuesKindSelector1.CanClear = True
        Me.DuesKindSelector1.EditValue = New System.Nullable(Of Integer)(0)
        Me.DuesKindSelector1.Location = New System.Drawing.Point(12, 12)
        Me.DuesKindSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.DuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.DuesKindSelector1.Name = "DuesKindSelector1"
        Me.DuesKindSelector1.ReadOnly = True
        Me.DuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DuesKindSelector1.Size = New System.Drawing.Size(365, 28)
        Me.DuesKindSelector1.TabIndex = 96
        Me.DuesKindSelector1.WithSystemDuesTypes = True
        '
        'btnSplit
        '
        Me.btnSplit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSplit.Image = CType(resources.GetObject("btnSplit.Image"), System.Drawing.Image)
        Me.btnSplit.Location = New System.Drawing.Point(283, 398)
        Me.btnSplit.Name = "btnSplit"
        Me.btnSplit.Size = New System.Drawing.Size(169, 38)
        Me.btnSplit.StyleController = Me.LayoutControl1
        Me.btnSplit.TabIndex = 5
        Me.btnSplit.Text = "تفکیک برگه دریافتی"
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 100)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = True
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "1392/01/25"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(156, 30)
        Me.PersianDatePickerDate.TabIndex = 2
        '
        'CalcEditValue
        '
        Me.CalcEditValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValue.Location = New System.Drawing.Point(247, 100)
        Me.CalcEditValue.Name = "CalcEditValue"
        Me.CalcEditValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValue.Properties.ReadOnly = True
        Me.CalcEditValue.Size = New System.Drawing.Size(130, 20)
        Me.CalcEditValue.StyleController = Me.LayoutControl1
        Me.CalcEditValue.TabIndex = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem9, Me.LayoutControlItem3, Me.lcgPart1, Me.LayoutControlGroup3, Me.LayoutControlItem5, Me.LayoutControlItem1, Me.lci1stDuePortion, Me.lci2ndDuePortion, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(464, 448)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 386)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(174, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnSplit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(271, 386)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(173, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(174, 386)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(97, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.PersonSelector1
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(444, 32)
        Me.LayoutControlItem11.Text = "نماینده واحد"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.UnitSelector1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(444, 32)
        Me.LayoutControlItem2.Text = "واحد"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.DuesKindSelector1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(444, 32)
        Me.LayoutControlItem4.Text = "نوع شارژ"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtAdditionalTitle
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(444, 24)
        Me.LayoutControlItem9.Text = "عنوان تکمیلی"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CalcEditValue
        Me.LayoutControlItem3.Location = New System.Drawing.Point(235, 88)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(209, 34)
        Me.LayoutControlItem3.Text = "مبلغ"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(72, 13)
        '
        'lcgPart1
        '
        Me.lcgPart1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem13, Me.LayoutControlItem15})
        Me.lcgPart1.Location = New System.Drawing.Point(222, 154)
        Me.lcgPart1.Name = "lcgPart1"
        Me.lcgPart1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgPart1.Size = New System.Drawing.Size(222, 108)
        Me.lcgPart1.Text = "قطعه 1"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.PersonSelectorPart1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(212, 32)
        Me.LayoutControlItem10.Text = "بنام"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.CalcEditValue1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem13.Text = "مبلغ"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.MemoExEditComment1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem15.Text = "شرح پرداخت:"
        Me.LayoutControlItem15.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem15.TextToControlDistance = 5
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem14, Me.LayoutControlItem16})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(222, 108)
        Me.LayoutControlGroup3.Text = "قطعه 2"
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersonSelectorPart2
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(212, 32)
        Me.LayoutControlItem12.Text = "بنام"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.CalcEditValue2
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem14.Text = "مبلغ"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.MemoExEditComment2
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem16.Text = "شرح پرداخت:"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 88)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(235, 34)
        Me.LayoutControlItem5.Text = "تاریخ دریافت:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chkCalcByRation
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 262)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(444, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lci1stDuePortion
        '
        Me.lci1stDuePortion.Control = Me.spnedt1stDuePortion
        Me.lci1stDuePortion.Enabled = False
        Me.lci1stDuePortion.Location = New System.Drawing.Point(222, 285)
        Me.lci1stDuePortion.Name = "lci1stDuePortion"
        Me.lci1stDuePortion.Size = New System.Drawing.Size(222, 24)
        Me.lci1stDuePortion.Text = "سهم قطعه 1 از پرداخت:"
        Me.lci1stDuePortion.TextSize = New System.Drawing.Size(72, 13)
        '
        'lci2ndDuePortion
        '
        Me.lci2ndDuePortion.Control = Me.spnedt2ndDuePortion
        Me.lci2ndDuePortion.Enabled = False
        Me.lci2ndDuePortion.Location = New System.Drawing.Point(0, 285)
        Me.lci2ndDuePortion.Name = "lci2ndDuePortion"
        Me.lci2ndDuePortion.Size = New System.Drawing.Size(222, 24)
        Me.lci2ndDuePortion.Text = "سهم قطعه 2 از پرداخت:"
        Me.lci2ndDuePortion.TextSize = New System.Drawing.Size(72, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 309)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(444, 77)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'optDueSplit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(464, 448)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDueSplit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تفکیک برگه دریافتی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.spnedt2ndDuePortion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedt1stDuePortion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcByRation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci1stDuePortion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci2ndDuePortion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents CalcEditValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnSplit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DuesKindSelector1 As DuesKindSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAdditionalTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents UnitSelector1 As Zenrerix.UnitSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgPart1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersonSelectorPart2 As Zenrerix.PersonSelector
    Friend WithEvents PersonSelectorPart1 As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditValue2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents CalcEditValue1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditComment2 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents MemoExEditComment1 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents spnedt2ndDuePortion As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnedt1stDuePortion As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkCalcByRation As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci1stDuePortion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci2ndDuePortion As DevExpress.XtraLayout.LayoutControlItem
End Class
