Partial Class optDueAdd
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueAdd))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkDuesIsPaid = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoPenalty = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSpecDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerSpecDeadline = New PersianDatePicker.PersianDatePicker()
        Me.txtAdditionalTitle = New DevExpress.XtraEditors.TextEdit()
        Me.MultiUnitSelector1 = New Zenrerix.MultiUnitSelector()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.DuesKindSelector1 = New Zenrerix.DuesKindSelector()
        Me.CalcEditValuePersons = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEditValueMetrazh = New DevExpress.XtraEditors.CalcEdit()
        Me.chkPersons = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMetrazh = New DevExpress.XtraEditors.CheckEdit()
        Me.chkConst = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbAutoPayCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoPay = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRoundAmount = New DevExpress.XtraEditors.TextEdit()
        Me.tsRoundValue = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbDueFor = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.rdgrpUnitSelection = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.CalcEditValueConst = New DevExpress.XtraEditors.CalcEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDueFor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPerson = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoPay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoPayCondition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMetrazh = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersons = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAmountConst = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAmountMetrazh = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAmountPersons = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundValues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnits = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSpecDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDuesIsPaid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSMSWillBeSent = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkDuesIsPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoPenalty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValuePersons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValueMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPersons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkConst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpUnitSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValueConst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDueFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMetrazh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmountConst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmountMetrazh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmountPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesIsPaid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.chkDuesIsPaid)
        Me.LayoutControl1.Controls.Add(Me.chkNoPenalty)
        Me.LayoutControl1.Controls.Add(Me.chkSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.txtAdditionalTitle)
        Me.LayoutControl1.Controls.Add(Me.MultiUnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.DuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValuePersons)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValueMetrazh)
        Me.LayoutControl1.Controls.Add(Me.chkPersons)
        Me.LayoutControl1.Controls.Add(Me.chkMetrazh)
        Me.LayoutControl1.Controls.Add(Me.chkConst)
        Me.LayoutControl1.Controls.Add(Me.cmbAutoPayCondition)
        Me.LayoutControl1.Controls.Add(Me.chkAutoPay)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.txtRoundAmount)
        Me.LayoutControl1.Controls.Add(Me.tsRoundValue)
        Me.LayoutControl1.Controls.Add(Me.cmbDueFor)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.rdgrpUnitSelection)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValueConst)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(920, 264, 250, 350))
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(788, 487)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkDuesIsPaid
        '
        Me.chkDuesIsPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDuesIsPaid.AutoSizeInLayoutControl = True
        Me.chkDuesIsPaid.Location = New System.Drawing.Point(12, 224)
        Me.chkDuesIsPaid.Name = "chkDuesIsPaid"
        Me.chkDuesIsPaid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkDuesIsPaid.Properties.Appearance.Options.UseFont = True
        Me.chkDuesIsPaid.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDuesIsPaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDuesIsPaid.Properties.Caption = "تسویه شده است"
        Me.chkDuesIsPaid.Size = New System.Drawing.Size(181, 25)
        Me.chkDuesIsPaid.StyleController = Me.LayoutControl1
        Me.chkDuesIsPaid.TabIndex = 94
        '
        'chkNoPenalty
        '
        Me.chkNoPenalty.AutoSizeInLayoutControl = True
        Me.chkNoPenalty.Location = New System.Drawing.Point(524, 258)
        Me.chkNoPenalty.Name = "chkNoPenalty"
        Me.chkNoPenalty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkNoPenalty.Properties.Appearance.Options.UseFont = True
        Me.chkNoPenalty.Properties.Appearance.Options.UseTextOptions = True
        Me.chkNoPenalty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkNoPenalty.Properties.Caption = "معاف از جریمه"
        Me.chkNoPenalty.Size = New System.Drawing.Size(252, 25)
        Me.chkNoPenalty.StyleController = Me.LayoutControl1
        Me.chkNoPenalty.TabIndex = 98
        '
        'chkSpecDeadline
        '
        Me.chkSpecDeadline.AutoSizeInLayoutControl = True
        Me.chkSpecDeadline.Location = New System.Drawing.Point(678, 224)
        Me.chkSpecDeadline.Name = "chkSpecDeadline"
        Me.chkSpecDeadline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkSpecDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkSpecDeadline.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSpecDeadline.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSpecDeadline.Properties.Caption = "مهلت خاص"
        Me.chkSpecDeadline.Size = New System.Drawing.Size(98, 25)
        Me.chkSpecDeadline.StyleController = Me.LayoutControl1
        Me.chkSpecDeadline.TabIndex = 97
        '
        'PersianDatePickerSpecDeadline
        '
        Me.PersianDatePickerSpecDeadline.EnterMoveNextControl = False
        Me.PersianDatePickerSpecDeadline.LoadEmpty = False
        Me.PersianDatePickerSpecDeadline.Location = New System.Drawing.Point(548, 224)
        Me.PersianDatePickerSpecDeadline.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerSpecDeadline.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerSpecDeadline.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.Name = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.ReadOnly = False
        Me.PersianDatePickerSpecDeadline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerSpecDeadline.Serial = "1213"
        Me.PersianDatePickerSpecDeadline.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.TabIndex = 93
        '
        'txtAdditionalTitle
        '
        Me.txtAdditionalTitle.Location = New System.Drawing.Point(323, 44)
        Me.txtAdditionalTitle.Name = "txtAdditionalTitle"
        Me.txtAdditionalTitle.Size = New System.Drawing.Size(348, 20)
        Me.txtAdditionalTitle.StyleController = Me.LayoutControl1
        Me.txtAdditionalTitle.TabIndex = 101
        '
        'MultiUnitSelector1
        '
        Me.MultiUnitSelector1.Location = New System.Drawing.Point(12, 136)
        Me.MultiUnitSelector1.MaximumSize = New System.Drawing.Size(210, 28)
        Me.MultiUnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiUnitSelector1.Name = "MultiUnitSelector1"
        Me.MultiUnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiUnitSelector1.Size = New System.Drawing.Size(210, 28)
        Me.MultiUnitSelector1.TabIndex = 100
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(524, 287)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(187, 28)
        Me.GroupSelector1.TabIndex = 99
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 192)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 22)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(210, 28)
        Me.PersonSelector1.TabIndex = 98
        Me.PersonSelector1.WithUnknown = False
        '
        'DuesKindSelector1
        '
        Me.DuesKindSelector1.CanClear = False
        Me.DuesKindSelector1.EditValue = New System.Nullable(Of Integer)(0)
        Me.DuesKindSelector1.Location = New System.Drawing.Point(323, 12)
        Me.DuesKindSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.DuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.DuesKindSelector1.Name = "DuesKindSelector1"
        Me.DuesKindSelector1.ReadOnly = False
        Me.DuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DuesKindSelector1.Size = New System.Drawing.Size(348, 28)
        Me.DuesKindSelector1.TabIndex = 97
        Me.DuesKindSelector1.WithSystemDuesTypes = False
        '
        'CalcEditValuePersons
        '
        Me.CalcEditValuePersons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValuePersons.Location = New System.Drawing.Point(408, 160)
        Me.CalcEditValuePersons.Name = "CalcEditValuePersons"
        Me.CalcEditValuePersons.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.CalcEditValuePersons.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValuePersons.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValuePersons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValuePersons.Properties.Mask.EditMask = "#,0.00;"
        Me.CalcEditValuePersons.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValuePersons.Size = New System.Drawing.Size(281, 20)
        Me.CalcEditValuePersons.StyleController = Me.LayoutControl1
        Me.CalcEditValuePersons.TabIndex = 93
        '
        'CalcEditValueMetrazh
        '
        Me.CalcEditValueMetrazh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValueMetrazh.Location = New System.Drawing.Point(409, 131)
        Me.CalcEditValueMetrazh.Name = "CalcEditValueMetrazh"
        Me.CalcEditValueMetrazh.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.CalcEditValueMetrazh.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValueMetrazh.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValueMetrazh.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValueMetrazh.Properties.Mask.EditMask = "#,0.00;"
        Me.CalcEditValueMetrazh.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValueMetrazh.Size = New System.Drawing.Size(279, 20)
        Me.CalcEditValueMetrazh.StyleController = Me.LayoutControl1
        Me.CalcEditValueMetrazh.TabIndex = 93
        '
        'chkPersons
        '
        Me.chkPersons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPersons.AutoSizeInLayoutControl = True
        Me.chkPersons.Location = New System.Drawing.Point(693, 160)
        Me.chkPersons.Name = "chkPersons"
        Me.chkPersons.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkPersons.Properties.Appearance.Options.UseFont = True
        Me.chkPersons.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPersons.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPersons.Properties.Caption = "نفر"
        Me.chkPersons.Size = New System.Drawing.Size(80, 25)
        Me.chkPersons.StyleController = Me.LayoutControl1
        Me.chkPersons.TabIndex = 96
        '
        'chkMetrazh
        '
        Me.chkMetrazh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMetrazh.AutoSizeInLayoutControl = True
        Me.chkMetrazh.Location = New System.Drawing.Point(692, 131)
        Me.chkMetrazh.Name = "chkMetrazh"
        Me.chkMetrazh.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkMetrazh.Properties.Appearance.Options.UseFont = True
        Me.chkMetrazh.Properties.Appearance.Options.UseTextOptions = True
        Me.chkMetrazh.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMetrazh.Properties.Caption = "متراژ"
        Me.chkMetrazh.Size = New System.Drawing.Size(81, 25)
        Me.chkMetrazh.StyleController = Me.LayoutControl1
        Me.chkMetrazh.TabIndex = 95
        '
        'chkConst
        '
        Me.chkConst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkConst.AutoSizeInLayoutControl = True
        Me.chkConst.Location = New System.Drawing.Point(691, 102)
        Me.chkConst.Name = "chkConst"
        Me.chkConst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkConst.Properties.Appearance.Options.UseFont = True
        Me.chkConst.Properties.Appearance.Options.UseTextOptions = True
        Me.chkConst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkConst.Properties.Caption = "مساوی"
        Me.chkConst.Size = New System.Drawing.Size(82, 25)
        Me.chkConst.StyleController = Me.LayoutControl1
        Me.chkConst.TabIndex = 94
        '
        'cmbAutoPayCondition
        '
        Me.cmbAutoPayCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAutoPayCondition.Location = New System.Drawing.Point(12, 408)
        Me.cmbAutoPayCondition.Name = "cmbAutoPayCondition"
        Me.cmbAutoPayCondition.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoPayCondition.Properties.Items.AddRange(New Object() {"هر ماه تکرار گردد.", "حداکثر تا سقف"})
        Me.cmbAutoPayCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoPayCondition.Size = New System.Drawing.Size(549, 20)
        Me.cmbAutoPayCondition.StyleController = Me.LayoutControl1
        Me.cmbAutoPayCondition.TabIndex = 93
        '
        'chkAutoPay
        '
        Me.chkAutoPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoPay.AutoSizeInLayoutControl = True
        Me.chkAutoPay.Location = New System.Drawing.Point(565, 408)
        Me.chkAutoPay.Name = "chkAutoPay"
        Me.chkAutoPay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkAutoPay.Properties.Appearance.Options.UseFont = True
        Me.chkAutoPay.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoPay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoPay.Properties.Caption = "پرداخت خودکار"
        Me.chkAutoPay.Size = New System.Drawing.Size(211, 25)
        Me.chkAutoPay.StyleController = Me.LayoutControl1
        Me.chkAutoPay.TabIndex = 93
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(326, 194)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 94
        Me.LabelControl1.Text = "تا "
        '
        'txtRoundAmount
        '
        Me.txtRoundAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundAmount.EditValue = "1000"
        Me.txtRoundAmount.Location = New System.Drawing.Point(347, 189)
        Me.txtRoundAmount.Name = "txtRoundAmount"
        Me.txtRoundAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtRoundAmount.Properties.Appearance.Options.UseFont = True
        Me.txtRoundAmount.Properties.Mask.EditMask = "#,0.00;"
        Me.txtRoundAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRoundAmount.Size = New System.Drawing.Size(143, 28)
        Me.txtRoundAmount.StyleController = Me.LayoutControl1
        Me.txtRoundAmount.TabIndex = 93
        '
        'tsRoundValue
        '
        Me.tsRoundValue.AutoSizeInLayoutControl = True
        Me.tsRoundValue.EditValue = True
        Me.tsRoundValue.Location = New System.Drawing.Point(528, 189)
        Me.tsRoundValue.Name = "tsRoundValue"
        Me.tsRoundValue.Properties.OffText = "خیر"
        Me.tsRoundValue.Properties.OnText = "بله"
        Me.tsRoundValue.Size = New System.Drawing.Size(107, 24)
        Me.tsRoundValue.StyleController = Me.LayoutControl1
        Me.tsRoundValue.TabIndex = 93
        '
        'cmbDueFor
        '
        Me.cmbDueFor.EditValue = 1
        Me.cmbDueFor.Location = New System.Drawing.Point(12, 168)
        Me.cmbDueFor.Name = "cmbDueFor"
        Me.cmbDueFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDueFor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بودجه", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سایر", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("فضای مشترک", 3, -1)})
        Me.cmbDueFor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDueFor.Size = New System.Drawing.Size(210, 20)
        Me.cmbDueFor.StyleController = Me.LayoutControl1
        Me.cmbDueFor.TabIndex = 93
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "نوع سرفصل به درستی انتخاب نگردیده."
        Me.DxValidationProvider1.SetValidationRule(Me.cmbDueFor, ConditionValidationRule1)
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 319)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.MaxLength = 255
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(699, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 10
        '
        'rdgrpUnitSelection
        '
        Me.rdgrpUnitSelection.Location = New System.Drawing.Point(12, 46)
        Me.rdgrpUnitSelection.Name = "rdgrpUnitSelection"
        Me.rdgrpUnitSelection.Properties.Columns = 1
        Me.rdgrpUnitSelection.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تمام واحدها"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "واحدهای تحت ملک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "فقط یک واحد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "حداقل دو واحد")})
        Me.rdgrpUnitSelection.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpUnitSelection.Size = New System.Drawing.Size(210, 86)
        Me.rdgrpUnitSelection.StyleController = Me.LayoutControl1
        Me.rdgrpUnitSelection.TabIndex = 3
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 12)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "1213"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(210, 30)
        Me.PersianDatePickerDate.TabIndex = 2
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(636, 437)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(140, 38)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 5
        Me.btnInsert.Text = "افزودن"
        '
        'CalcEditValueConst
        '
        Me.CalcEditValueConst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValueConst.Location = New System.Drawing.Point(346, 102)
        Me.CalcEditValueConst.Name = "CalcEditValueConst"
        Me.CalcEditValueConst.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.CalcEditValueConst.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValueConst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValueConst.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValueConst.Properties.Mask.EditMask = "#,0.00;"
        Me.CalcEditValueConst.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValueConst.Size = New System.Drawing.Size(341, 20)
        Me.CalcEditValueConst.StyleController = Me.LayoutControl1
        Me.CalcEditValueConst.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 437)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItem11, Me.lciDueFor, Me.lciPerson, Me.lciComment, Me.lciAutoPay, Me.lciAutoPayCondition, Me.LayoutControlGroup2, Me.LayoutControlItem9, Me.EmptySpaceItem4, Me.LayoutControlItem6, Me.lciUnits, Me.SimpleSeparator1, Me.LayoutControlItem1, Me.lciGroup, Me.LayoutControlItem8, Me.lciSpecDeadlineDate, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem5, Me.lciDuesIsPaid, Me.lblSMSWillBeSent})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(788, 487)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 425)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(221, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 425)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.rdgrpUnitSelection
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(309, 90)
        Me.LayoutControlItem11.Text = "واحد های انتخاب شده"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(90, 16)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'lciDueFor
        '
        Me.lciDueFor.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDueFor.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDueFor.Control = Me.cmbDueFor
        Me.lciDueFor.CustomizationFormText = "نوع سرفصل"
        Me.lciDueFor.Location = New System.Drawing.Point(0, 156)
        Me.lciDueFor.Name = "lciDueFor"
        Me.lciDueFor.Size = New System.Drawing.Size(309, 24)
        Me.lciDueFor.Text = "نوع سرفصل"
        Me.lciDueFor.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciDueFor.TextSize = New System.Drawing.Size(90, 13)
        Me.lciDueFor.TextToControlDistance = 5
        '
        'lciPerson
        '
        Me.lciPerson.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPerson.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPerson.Control = Me.PersonSelector1
        Me.lciPerson.Enabled = False
        Me.lciPerson.Location = New System.Drawing.Point(0, 180)
        Me.lciPerson.MaxSize = New System.Drawing.Size(0, 32)
        Me.lciPerson.MinSize = New System.Drawing.Size(149, 32)
        Me.lciPerson.Name = "lciPerson"
        Me.lciPerson.Size = New System.Drawing.Size(309, 32)
        Me.lciPerson.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPerson.Text = "شخص"
        Me.lciPerson.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPerson.TextSize = New System.Drawing.Size(90, 20)
        Me.lciPerson.TextToControlDistance = 5
        '
        'lciComment
        '
        Me.lciComment.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciComment.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciComment.Control = Me.MemoExEditComment
        Me.lciComment.CustomizationFormText = "شرح"
        Me.lciComment.Location = New System.Drawing.Point(0, 307)
        Me.lciComment.Name = "lciShrh"
        Me.lciComment.Size = New System.Drawing.Size(768, 24)
        Me.lciComment.Text = "شرح"
        Me.lciComment.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciComment.TextLocation = DevExpress.Utils.Locations.Top
        Me.lciComment.TextSize = New System.Drawing.Size(60, 13)
        Me.lciComment.TextToControlDistance = 5
        '
        'lciAutoPay
        '
        Me.lciAutoPay.Control = Me.chkAutoPay
        Me.lciAutoPay.Location = New System.Drawing.Point(553, 396)
        Me.lciAutoPay.Name = "lciAutoPay"
        Me.lciAutoPay.Size = New System.Drawing.Size(215, 29)
        Me.lciAutoPay.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPay.TextVisible = False
        '
        'lciAutoPayCondition
        '
        Me.lciAutoPayCondition.Control = Me.cmbAutoPayCondition
        Me.lciAutoPayCondition.Enabled = False
        Me.lciAutoPayCondition.Location = New System.Drawing.Point(0, 396)
        Me.lciAutoPayCondition.Name = "lciAutoPayCondition"
        Me.lciAutoPayCondition.Size = New System.Drawing.Size(553, 29)
        Me.lciAutoPayCondition.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPayCondition.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.lciMetrazh, Me.lciPersons, Me.lciAmountConst, Me.lciAmountMetrazh, Me.lciAmountPersons, Me.lciRoundValues, Me.lciRoundAmount, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(311, 56)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(457, 156)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 15, 2)
        Me.LayoutControlGroup2.Text = "مقدار واحد ها"
        Me.LayoutControlGroup2.TextLocation = DevExpress.Utils.Locations.[Default]
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkConst
        Me.LayoutControlItem3.Location = New System.Drawing.Point(365, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(86, 29)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciMetrazh
        '
        Me.lciMetrazh.Control = Me.chkMetrazh
        Me.lciMetrazh.Location = New System.Drawing.Point(366, 29)
        Me.lciMetrazh.Name = "lciMetrazh"
        Me.lciMetrazh.Size = New System.Drawing.Size(85, 29)
        Me.lciMetrazh.TextSize = New System.Drawing.Size(0, 0)
        Me.lciMetrazh.TextVisible = False
        '
        'lciPersons
        '
        Me.lciPersons.Control = Me.chkPersons
        Me.lciPersons.Location = New System.Drawing.Point(367, 58)
        Me.lciPersons.Name = "lciPersons"
        Me.lciPersons.Size = New System.Drawing.Size(84, 29)
        Me.lciPersons.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPersons.TextVisible = False
        '
        'lciAmountConst
        '
        Me.lciAmountConst.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAmountConst.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAmountConst.Control = Me.CalcEditValueConst
        Me.lciAmountConst.CustomizationFormText = "مقدار ثابت"
        Me.lciAmountConst.Enabled = False
        Me.lciAmountConst.Location = New System.Drawing.Point(0, 0)
        Me.lciAmountConst.Name = "lciAmountConst"
        Me.lciAmountConst.Size = New System.Drawing.Size(365, 29)
        Me.lciAmountConst.Text = "برای هر واحد مبلغ"
        Me.lciAmountConst.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciAmountConst.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAmountConst.TextSize = New System.Drawing.Size(15, 13)
        Me.lciAmountConst.TextToControlDistance = 5
        '
        'lciAmountMetrazh
        '
        Me.lciAmountMetrazh.Control = Me.CalcEditValueMetrazh
        Me.lciAmountMetrazh.Enabled = False
        Me.lciAmountMetrazh.Location = New System.Drawing.Point(0, 29)
        Me.lciAmountMetrazh.Name = "lciAmountMetrazh"
        Me.lciAmountMetrazh.Size = New System.Drawing.Size(366, 29)
        Me.lciAmountMetrazh.Text = "برای هر متر به مبلغ"
        Me.lciAmountMetrazh.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciAmountMetrazh.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAmountMetrazh.TextSize = New System.Drawing.Size(78, 13)
        Me.lciAmountMetrazh.TextToControlDistance = 5
        '
        'lciAmountPersons
        '
        Me.lciAmountPersons.Control = Me.CalcEditValuePersons
        Me.lciAmountPersons.Enabled = False
        Me.lciAmountPersons.Location = New System.Drawing.Point(0, 58)
        Me.lciAmountPersons.Name = "lciAmountPersons"
        Me.lciAmountPersons.Size = New System.Drawing.Size(367, 29)
        Me.lciAmountPersons.Text = "برای هر نفر به مبلغ"
        Me.lciAmountPersons.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciAmountPersons.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAmountPersons.TextSize = New System.Drawing.Size(77, 13)
        Me.lciAmountPersons.TextToControlDistance = 5
        '
        'lciRoundValues
        '
        Me.lciRoundValues.Control = Me.tsRoundValue
        Me.lciRoundValues.Enabled = False
        Me.lciRoundValues.Location = New System.Drawing.Point(202, 87)
        Me.lciRoundValues.Name = "lciRoundValues"
        Me.lciRoundValues.Size = New System.Drawing.Size(249, 32)
        Me.lciRoundValues.Text = "گردکردن مبالغ"
        Me.lciRoundValues.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciRoundValues.TextSize = New System.Drawing.Size(133, 13)
        Me.lciRoundValues.TextToControlDistance = 5
        '
        'lciRoundAmount
        '
        Me.lciRoundAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRoundAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRoundAmount.Control = Me.txtRoundAmount
        Me.lciRoundAmount.Enabled = False
        Me.lciRoundAmount.Location = New System.Drawing.Point(21, 87)
        Me.lciRoundAmount.Name = "lciRoundAmount"
        Me.lciRoundAmount.Size = New System.Drawing.Size(181, 32)
        Me.lciRoundAmount.Text = "مبلغ گردکردن"
        Me.lciRoundAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciRoundAmount.TextSize = New System.Drawing.Size(29, 13)
        Me.lciRoundAmount.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 87)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 7, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(21, 32)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.DuesKindSelector1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(311, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(159, 32)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(457, 32)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "نوع عوارض"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(100, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(185, 212)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(351, 34)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnInsert
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(624, 425)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(144, 0)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(144, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(144, 42)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lciUnits
        '
        Me.lciUnits.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciUnits.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciUnits.Control = Me.MultiUnitSelector1
        Me.lciUnits.Enabled = False
        Me.lciUnits.Location = New System.Drawing.Point(0, 124)
        Me.lciUnits.MaxSize = New System.Drawing.Size(309, 32)
        Me.lciUnits.MinSize = New System.Drawing.Size(100, 32)
        Me.lciUnits.Name = "lciUnits"
        Me.lciUnits.Size = New System.Drawing.Size(309, 32)
        Me.lciUnits.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciUnits.Text = "واحد ها :"
        Me.lciUnits.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciUnits.TextSize = New System.Drawing.Size(90, 20)
        Me.lciUnits.TextToControlDistance = 5
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(309, 0)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(2, 212)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.txtAdditionalTitle
        Me.LayoutControlItem1.Location = New System.Drawing.Point(311, 32)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(457, 24)
        Me.LayoutControlItem1.Text = "عنوان اضافی"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'lciGroup
        '
        Me.lciGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciGroup.Control = Me.GroupSelector1
        Me.lciGroup.Location = New System.Drawing.Point(512, 275)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(256, 32)
        Me.lciGroup.Text = "بند"
        Me.lciGroup.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGroup.TextSize = New System.Drawing.Size(60, 13)
        Me.lciGroup.TextToControlDistance = 5
        Me.lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem8.CustomizationFormText = "تاریخ"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "lciDate"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(309, 34)
        Me.LayoutControlItem8.Text = "تاریخ صدور"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(90, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'lciSpecDeadlineDate
        '
        Me.lciSpecDeadlineDate.Control = Me.PersianDatePickerSpecDeadline
        Me.lciSpecDeadlineDate.Enabled = False
        Me.lciSpecDeadlineDate.Location = New System.Drawing.Point(536, 212)
        Me.lciSpecDeadlineDate.MaxSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.MinSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.Name = "lciSpecDeadlineDate"
        Me.lciSpecDeadlineDate.Size = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSpecDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSpecDeadlineDate.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkSpecDeadline
        Me.LayoutControlItem7.Location = New System.Drawing.Point(666, 212)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(102, 34)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.chkNoPenalty
        Me.LayoutControlItem5.Location = New System.Drawing.Point(512, 246)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(102, 29)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(256, 29)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 331)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(768, 65)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 246)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(512, 29)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 275)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(512, 32)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDuesIsPaid
        '
        Me.lciDuesIsPaid.Control = Me.chkDuesIsPaid
        Me.lciDuesIsPaid.Location = New System.Drawing.Point(0, 212)
        Me.lciDuesIsPaid.Name = "lciDuesIsPaid"
        Me.lciDuesIsPaid.Size = New System.Drawing.Size(185, 34)
        Me.lciDuesIsPaid.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDuesIsPaid.TextVisible = False
        Me.lciDuesIsPaid.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lblSMSWillBeSent
        '
        Me.lblSMSWillBeSent.AllowHotTrack = False
        Me.lblSMSWillBeSent.Location = New System.Drawing.Point(306, 425)
        Me.lblSMSWillBeSent.Name = "lblSMSWillBeSent"
        Me.lblSMSWillBeSent.Size = New System.Drawing.Size(318, 42)
        Me.lblSMSWillBeSent.Text = "اطلاعات عوارض جهت ارسال اس ام اس و تولید چک ثبت می شود"
        Me.lblSMSWillBeSent.TextSize = New System.Drawing.Size(314, 13)
        '
        'DxValidationProvider1
        '
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(169, 357)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(312, 40)
        Me.FlyoutPanel1.TabIndex = 92
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(312, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "LabelControl2"
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(788, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 487)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c55a10cf-1b5f-4ee2-a8a7-ee7fde2ca986")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(363, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(363, 487)
        Me.DockPanel1.Text = "ارسال اس ام اس خودکار"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(354, 460)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(354, 460)
        Me.LayoutControl2.TabIndex = 95
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 4)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بله"
        Me.tsSendSMS.Size = New System.Drawing.Size(179, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 94
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciSendSMS, Me.EmptySpaceItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(354, 460)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 0)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(350, 28)
        Me.lciSendSMS.Text = "ارسال اس ام اس خودکار به مستاجر پس از تایید سند"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(164, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 28)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(350, 428)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'optDueAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(826, 487)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(736, 530)
        Me.Name = "optDueAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "صدور عوارض"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkDuesIsPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoPenalty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValuePersons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValueMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPersons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkConst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpUnitSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValueConst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDueFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMetrazh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmountConst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmountMetrazh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmountPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesIsPaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
