<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optExtraTransactionsConvert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optExtraTransactionsConvert))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditValue = New DevExpress.XtraEditors.CalcEdit()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnConvert = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPayKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        Me.lciCostKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPayer = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCostKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.lblTitle)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.btnConvert)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(465, 191, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(408, 433)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtRefNo
        '
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(12, 208)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.ReadOnly = True
        Me.txtRefNo.Size = New System.Drawing.Size(316, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 60
        Me.txtRefNo.Visible = False
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(12, 123)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "سپرده جاری"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "سپرده کوتاه مدت"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "سپرده بلند مدت"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "اسناد خزانه اسلامی")})
        Me.rdrgrpPayKind.Properties.ReadOnly = True
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(316, 81)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 8
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 89)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = True
        Me.PersianDatePickerDate.Serial = ""
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(316, 30)
        Me.PersianDatePickerDate.TabIndex = 3
        '
        'CalcEditValue
        '
        Me.CalcEditValue.Location = New System.Drawing.Point(12, 53)
        Me.CalcEditValue.Name = "CalcEditValue"
        Me.CalcEditValue.Properties.Appearance.Font = New System.Drawing.Font("B Lotus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditValue.Properties.Appearance.Options.UseFont = True
        Me.CalcEditValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.CalcEditValue.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "n0"
        CType(Me.CalcEditValue.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.UseMaskAsDisplayFormat = True
        CType(Me.CalcEditValue.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 12
        Me.CalcEditValue.Properties.ReadOnly = True
        Me.CalcEditValue.Size = New System.Drawing.Size(316, 32)
        Me.CalcEditValue.StyleController = Me.LayoutControl1
        Me.CalcEditValue.TabIndex = 2
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(12, 29)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.ReadOnly = True
        CType(Me.cmbAccounts.Properties, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(316, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 31
        '
        'btnConvert
        '
        Me.btnConvert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnConvert.Image = CType(resources.GetObject("btnConvert.Image"), System.Drawing.Image)
        Me.btnConvert.Location = New System.Drawing.Point(299, 383)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(97, 38)
        Me.btnConvert.StyleController = Me.LayoutControl1
        Me.btnConvert.TabIndex = 8
        Me.btnConvert.Text = "تبدیل"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.LayoutControlItem5, Me.lciPayKind, Me.lciRefNo, Me.lciCostKind, Me.lciPayer, Me.EmptySpaceItem1, Me.lciAccount, Me.LayoutControlItem6, Me.LayoutControlItem3, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(408, 433)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnConvert
        Me.LayoutControlItem2.Location = New System.Drawing.Point(287, 371)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(101, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(85, 371)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(202, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.CalcEditValue
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 41)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(388, 36)
        Me.LayoutControlItem5.Text = "مبلغ:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciPayKind
        '
        Me.lciPayKind.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPayKind.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPayKind.Control = Me.rdrgrpPayKind
        Me.lciPayKind.Location = New System.Drawing.Point(0, 111)
        Me.lciPayKind.Name = "lciPayKind"
        Me.lciPayKind.Size = New System.Drawing.Size(388, 85)
        Me.lciPayKind.Text = "نوع سپرده:"
        Me.lciPayKind.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(0, 196)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(388, 24)
        Me.lciRefNo.Text = "شماره مرجع:"
        Me.lciRefNo.TextSize = New System.Drawing.Size(65, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 284)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(388, 87)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciAccount
        '
        Me.lciAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.Location = New System.Drawing.Point(0, 17)
        Me.lciAccount.Name = "lciAccount"
        Me.lciAccount.Size = New System.Drawing.Size(388, 24)
        Me.lciAccount.Text = "حساب بانکی:"
        Me.lciAccount.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 77)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(388, 34)
        Me.LayoutControlItem6.Text = "تاریخ:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(65, 13)
        '
        'lblTitle
        '
        Me.lblTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(316, 13)
        Me.lblTitle.StyleController = Me.LayoutControl1
        Me.lblTitle.TabIndex = 88
        Me.lblTitle.Text = "tasf"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.lblTitle
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(388, 17)
        Me.LayoutControlItem3.Text = "عنوان:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(65, 13)
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 383)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 371)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 264)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = True
        Me.PersonSelector1.ShowUnitCodeColumn = True
        Me.PersonSelector1.Size = New System.Drawing.Size(316, 28)
        Me.PersonSelector1.TabIndex = 87
        Me.PersonSelector1.WithUnknown = False
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = True
        Me.CostKindSelector1.CanManage = True
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(12, 232)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = False
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(316, 28)
        Me.CostKindSelector1.TabIndex = 86
        '
        'lciCostKind
        '
        Me.lciCostKind.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCostKind.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCostKind.Control = Me.CostKindSelector1
        Me.lciCostKind.Location = New System.Drawing.Point(0, 220)
        Me.lciCostKind.MaxSize = New System.Drawing.Size(0, 32)
        Me.lciCostKind.MinSize = New System.Drawing.Size(153, 32)
        Me.lciCostKind.Name = "lciCostKind"
        Me.lciCostKind.Size = New System.Drawing.Size(388, 32)
        Me.lciCostKind.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciCostKind.Text = "بابت:"
        Me.lciCostKind.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciPayer
        '
        Me.lciPayer.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPayer.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPayer.Control = Me.PersonSelector1
        Me.lciPayer.Location = New System.Drawing.Point(0, 252)
        Me.lciPayer.MaxSize = New System.Drawing.Size(0, 32)
        Me.lciPayer.MinSize = New System.Drawing.Size(153, 32)
        Me.lciPayer.Name = "lciPayer"
        Me.lciPayer.Size = New System.Drawing.Size(388, 32)
        Me.lciPayer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPayer.Text = "پرداخت کننده:"
        Me.lciPayer.TextSize = New System.Drawing.Size(65, 13)
        '
        'optExtraTransactionsConvert
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(408, 433)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optExtraTransactionsConvert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعیین  محل  پرداخت  سپرده بانکی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCostKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnConvert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciPayKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents CostKindSelector1 As Zenrerix.CostKindSelector
    Friend WithEvents lciCostKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPayer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
