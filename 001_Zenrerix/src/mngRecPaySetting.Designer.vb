<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngRecPaySetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngRecPaySetting))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CostKindSelectorKarmozd = New Zenrerix.CostKindSelector()
        Me.spnedtNextResid = New DevExpress.XtraEditors.SpinEdit()
        Me.tsMustPayAllDues = New DevExpress.XtraEditors.ToggleSwitch()
        Me.CalcEditLockCreditAmountOfResidents = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEditLockCreditAmountOfOwners = New DevExpress.XtraEditors.CalcEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.tsLockCredit = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsNecessaryRefNo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsNecessaryAccount = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgLockCreditAmount = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciLockCreditAmountOfOwners = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciLockCreditAmountOfResidents = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.chooseReportFile = New System.Windows.Forms.OpenFileDialog()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TimerPOSResponse = New System.Windows.Forms.Timer(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.spnedtNextResid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsMustPayAllDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditLockCreditAmountOfResidents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditLockCreditAmountOfOwners.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsLockCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsNecessaryRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsNecessaryAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgLockCreditAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLockCreditAmountOfOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLockCreditAmountOfResidents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.CostKindSelectorKarmozd)
        Me.LayoutControl1.Controls.Add(Me.spnedtNextResid)
        Me.LayoutControl1.Controls.Add(Me.tsMustPayAllDues)
        Me.LayoutControl1.Controls.Add(Me.CalcEditLockCreditAmountOfResidents)
        Me.LayoutControl1.Controls.Add(Me.CalcEditLockCreditAmountOfOwners)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnSave)
        Me.LayoutControl1.Controls.Add(Me.tsLockCredit)
        Me.LayoutControl1.Controls.Add(Me.tsNecessaryRefNo)
        Me.LayoutControl1.Controls.Add(Me.tsNecessaryAccount)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(427, 395)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CostKindSelectorKarmozd
        '
        Me.CostKindSelectorKarmozd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelectorKarmozd.Appearance.Options.UseFont = True
        Me.CostKindSelectorKarmozd.CanClear = False
        Me.CostKindSelectorKarmozd.CanManage = True
        Me.CostKindSelectorKarmozd.EditValue = 0
        Me.CostKindSelectorKarmozd.Location = New System.Drawing.Point(12, 224)
        Me.CostKindSelectorKarmozd.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelectorKarmozd.Name = "CostKindSelectorKarmozd"
        Me.CostKindSelectorKarmozd.ReadOnly = False
        Me.CostKindSelectorKarmozd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelectorKarmozd.Size = New System.Drawing.Size(303, 28)
        Me.CostKindSelectorKarmozd.TabIndex = 98
        '
        'spnedtNextResid
        '
        Me.spnedtNextResid.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtNextResid.Location = New System.Drawing.Point(12, 96)
        Me.spnedtNextResid.Name = "spnedtNextResid"
        Me.spnedtNextResid.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtNextResid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnedtNextResid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnedtNextResid.Properties.IsFloatValue = False
        Me.spnedtNextResid.Properties.Mask.EditMask = "d"
        Me.spnedtNextResid.Properties.MaxValue = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.spnedtNextResid.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtNextResid.Size = New System.Drawing.Size(169, 20)
        Me.spnedtNextResid.StyleController = Me.LayoutControl1
        Me.spnedtNextResid.TabIndex = 96
        '
        'tsMustPayAllDues
        '
        Me.tsMustPayAllDues.Location = New System.Drawing.Point(12, 68)
        Me.tsMustPayAllDues.Name = "tsMustPayAllDues"
        Me.tsMustPayAllDues.Properties.OffText = "خیر"
        Me.tsMustPayAllDues.Properties.OnText = "بله"
        Me.tsMustPayAllDues.Size = New System.Drawing.Size(169, 24)
        Me.tsMustPayAllDues.StyleController = Me.LayoutControl1
        Me.tsMustPayAllDues.TabIndex = 95
        '
        'CalcEditLockCreditAmountOfResidents
        '
        Me.CalcEditLockCreditAmountOfResidents.Location = New System.Drawing.Point(117, 195)
        Me.CalcEditLockCreditAmountOfResidents.Name = "CalcEditLockCreditAmountOfResidents"
        Me.CalcEditLockCreditAmountOfResidents.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditLockCreditAmountOfResidents.Size = New System.Drawing.Size(151, 20)
        Me.CalcEditLockCreditAmountOfResidents.StyleController = Me.LayoutControl1
        Me.CalcEditLockCreditAmountOfResidents.TabIndex = 18
        '
        'CalcEditLockCreditAmountOfOwners
        '
        Me.CalcEditLockCreditAmountOfOwners.Location = New System.Drawing.Point(117, 171)
        Me.CalcEditLockCreditAmountOfOwners.Name = "CalcEditLockCreditAmountOfOwners"
        Me.CalcEditLockCreditAmountOfOwners.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditLockCreditAmountOfOwners.Size = New System.Drawing.Size(170, 20)
        Me.CalcEditLockCreditAmountOfOwners.StyleController = Me.LayoutControl1
        Me.CalcEditLockCreditAmountOfOwners.TabIndex = 17
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 345)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(136, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "انصراف"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(286, 345)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(129, 38)
        Me.btnSave.StyleController = Me.LayoutControl1
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "ذخیره"
        '
        'tsLockCredit
        '
        Me.tsLockCredit.EditValue = True
        Me.tsLockCredit.Location = New System.Drawing.Point(12, 120)
        Me.tsLockCredit.Name = "tsLockCredit"
        Me.tsLockCredit.Properties.OffText = "خیر"
        Me.tsLockCredit.Properties.OnText = "بله"
        Me.tsLockCredit.Size = New System.Drawing.Size(169, 24)
        Me.tsLockCredit.StyleController = Me.LayoutControl1
        Me.tsLockCredit.TabIndex = 16
        '
        'tsNecessaryRefNo
        '
        Me.tsNecessaryRefNo.Location = New System.Drawing.Point(12, 40)
        Me.tsNecessaryRefNo.Name = "tsNecessaryRefNo"
        Me.tsNecessaryRefNo.Properties.OffText = "خیر"
        Me.tsNecessaryRefNo.Properties.OnText = "بله"
        Me.tsNecessaryRefNo.Size = New System.Drawing.Size(169, 24)
        Me.tsNecessaryRefNo.StyleController = Me.LayoutControl1
        Me.tsNecessaryRefNo.TabIndex = 11
        '
        'tsNecessaryAccount
        '
        Me.tsNecessaryAccount.Location = New System.Drawing.Point(12, 12)
        Me.tsNecessaryAccount.Name = "tsNecessaryAccount"
        Me.tsNecessaryAccount.Properties.OffText = "خیر"
        Me.tsNecessaryAccount.Properties.OnText = "بله"
        Me.tsNecessaryAccount.Size = New System.Drawing.Size(169, 24)
        Me.tsNecessaryAccount.StyleController = Me.LayoutControl1
        Me.tsNecessaryAccount.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem33, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.lcgLockCreditAmount, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(427, 395)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.tsLockCredit
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 108)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(407, 28)
        Me.LayoutControlItem33.Text = "قابلیت نگهداری اعتبار پرداخت کنندگان :"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(231, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnSave
        Me.LayoutControlItem6.Location = New System.Drawing.Point(274, 333)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(133, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 333)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(140, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(140, 333)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(134, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 244)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(407, 89)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tsNecessaryAccount
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(407, 28)
        Me.LayoutControlItem1.Text = "وارد کردن شماره حساب الزامی باشد؟"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(231, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.tsNecessaryRefNo
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(407, 28)
        Me.LayoutControlItem7.Text = "وارد کردن شماره پیگیری الزامی باشد؟"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(231, 13)
        '
        'lcgLockCreditAmount
        '
        Me.lcgLockCreditAmount.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciLockCreditAmountOfOwners, Me.lciLockCreditAmountOfResidents, Me.EmptySpaceItem3, Me.EmptySpaceItem4})
        Me.lcgLockCreditAmount.Location = New System.Drawing.Point(0, 136)
        Me.lcgLockCreditAmount.Name = "lcgLockCreditAmount"
        Me.lcgLockCreditAmount.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgLockCreditAmount.Size = New System.Drawing.Size(407, 76)
        Me.lcgLockCreditAmount.Text = "مقادیر نگهداری اعتبار"
        '
        'lciLockCreditAmountOfOwners
        '
        Me.lciLockCreditAmountOfOwners.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciLockCreditAmountOfOwners.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciLockCreditAmountOfOwners.Control = Me.CalcEditLockCreditAmountOfOwners
        Me.lciLockCreditAmountOfOwners.Location = New System.Drawing.Point(100, 0)
        Me.lciLockCreditAmountOfOwners.Name = "lciLockCreditAmountOfOwners"
        Me.lciLockCreditAmountOfOwners.Size = New System.Drawing.Size(297, 24)
        Me.lciLockCreditAmountOfOwners.Text = "مقدار اعتبار حفظ شده برای مالکان"
        Me.lciLockCreditAmountOfOwners.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciLockCreditAmountOfOwners.TextSize = New System.Drawing.Size(118, 13)
        Me.lciLockCreditAmountOfOwners.TextToControlDistance = 5
        '
        'lciLockCreditAmountOfResidents
        '
        Me.lciLockCreditAmountOfResidents.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciLockCreditAmountOfResidents.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciLockCreditAmountOfResidents.Control = Me.CalcEditLockCreditAmountOfResidents
        Me.lciLockCreditAmountOfResidents.Location = New System.Drawing.Point(100, 24)
        Me.lciLockCreditAmountOfResidents.Name = "lciLockCreditAmountOfResidents"
        Me.lciLockCreditAmountOfResidents.Size = New System.Drawing.Size(297, 24)
        Me.lciLockCreditAmountOfResidents.Text = "مقدار اعتبار حفظ شده برای ساکنین"
        Me.lciLockCreditAmountOfResidents.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciLockCreditAmountOfResidents.TextSize = New System.Drawing.Size(137, 13)
        Me.lciLockCreditAmountOfResidents.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(100, 24)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(100, 24)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsMustPayAllDues
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(407, 28)
        Me.LayoutControlItem2.Text = "پرداخت شارژ ماهانه الزامی باشد؟"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(231, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.spnedtNextResid
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(407, 24)
        Me.LayoutControlItem3.Text = "محاسبه مبلغ بدهی بعنوان وجه تجمعی در صورت عدم پرداخت شارژ"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(231, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CostKindSelectorKarmozd
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 212)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(407, 32)
        Me.LayoutControlItem4.Text = "نوع هزینه مربوط به کارمزد :"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(95, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(-68, 257)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(0, 13)
        Me.LabelControl3.TabIndex = 10
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "film files (*.rar)|*.rar|All files (*.*)|*.*"
        '
        'chooseReportFile
        '
        Me.chooseReportFile.Filter = "Report files (*.repx)|*.repx|All files (*.*)|*.*"
        '
        'DxValidationProvider1
        '
        '
        'TimerPOSResponse
        '
        Me.TimerPOSResponse.Interval = 10000
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(49, 272)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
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
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "تنظیمات برنامه ذخیره گردید."
        '
        'mngRecPaySetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(427, 395)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngRecPaySetting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تنظیمات برنامه دریافت و پرداخت"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.spnedtNextResid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsMustPayAllDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditLockCreditAmountOfResidents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditLockCreditAmountOfOwners.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsLockCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsNecessaryRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsNecessaryAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgLockCreditAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLockCreditAmountOfOwners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLockCreditAmountOfResidents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents chooseReportFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tsNecessaryAccount As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsNecessaryRefNo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents TimerPOSResponse As Timer
    Friend WithEvents tsLockCredit As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditLockCreditAmountOfOwners As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciLockCreditAmountOfOwners As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lcgLockCreditAmount As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CalcEditLockCreditAmountOfResidents As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciLockCreditAmountOfResidents As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsMustPayAllDues As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents spnedtNextResid As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostKindSelectorKarmozd As CostKindSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
