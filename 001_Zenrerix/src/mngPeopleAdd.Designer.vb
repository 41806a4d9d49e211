<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngPeopleAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngPeopleAdd))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMobile1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.memoEmergencyAddress = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtBankAccount = New DevExpress.XtraEditors.TextEdit()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.txtJob = New DevExpress.XtraEditors.TextEdit()
        Me.txtNationalityCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmergencyMobile = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobile2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmergencyPhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.txtMobile1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.memoEmergencyAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalityCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmergencyMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobile2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmergencyPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(516, 346)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(123, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ثبت اطلاعات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 346)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'txtMobile1
        '
        Me.txtMobile1.EditValue = ""
        Me.txtMobile1.EnterMoveNextControl = True
        Me.txtMobile1.Location = New System.Drawing.Point(350, 44)
        Me.txtMobile1.Name = "txtMobile1"
        Me.txtMobile1.Properties.NullValuePrompt = "تلفن همراه 1"
        Me.txtMobile1.Properties.NullValuePromptShowForEmptyValue = True
        Me.txtMobile1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMobile1.Size = New System.Drawing.Size(166, 28)
        Me.txtMobile1.StyleController = Me.LayoutControl1
        Me.txtMobile1.TabIndex = 1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Appearance.Control.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControl1.Appearance.Control.Options.UseFont = True
        Me.LayoutControl1.Controls.Add(Me.memoEmergencyAddress)
        Me.LayoutControl1.Controls.Add(Me.txtBankAccount)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.txtJob)
        Me.LayoutControl1.Controls.Add(Me.txtNationalityCode)
        Me.LayoutControl1.Controls.Add(Me.txtEmergencyMobile)
        Me.LayoutControl1.Controls.Add(Me.txtMobile2)
        Me.LayoutControl1.Controls.Add(Me.txtEmergencyPhone)
        Me.LayoutControl1.Controls.Add(Me.txtName)
        Me.LayoutControl1.Controls.Add(Me.txtPhone)
        Me.LayoutControl1.Controls.Add(Me.txtMobile1)
        Me.LayoutControl1.Controls.Add(Me.CalcEditMoney)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(651, 340)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'memoEmergencyAddress
        '
        Me.memoEmergencyAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoEmergencyAddress.Location = New System.Drawing.Point(350, 236)
        Me.memoEmergencyAddress.Name = "memoEmergencyAddress"
        Me.memoEmergencyAddress.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.memoEmergencyAddress.Size = New System.Drawing.Size(166, 28)
        Me.memoEmergencyAddress.StyleController = Me.LayoutControl1
        Me.memoEmergencyAddress.TabIndex = 15
        '
        'txtBankAccount
        '
        Me.txtBankAccount.EditValue = ""
        Me.txtBankAccount.EnterMoveNextControl = True
        Me.txtBankAccount.Location = New System.Drawing.Point(350, 300)
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBankAccount.Size = New System.Drawing.Size(166, 28)
        Me.txtBankAccount.StyleController = Me.LayoutControl1
        Me.txtBankAccount.TabIndex = 9
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 208)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(174, 28)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 14
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = True
        Me.PersianDatePicker2.Location = New System.Drawing.Point(13, 171)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersianDatePicker2.Serial = "YOUR_PERSIANDATEPICKER_SERIAL"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(172, 30)
        Me.PersianDatePicker2.TabIndex = 13
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = True
        Me.PersianDatePicker1.Location = New System.Drawing.Point(13, 137)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersianDatePicker1.Serial = "YOUR_PERSIANDATEPICKER_SERIAL"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(172, 30)
        Me.PersianDatePicker1.TabIndex = 12
        '
        'txtJob
        '
        Me.txtJob.EditValue = ""
        Me.txtJob.EnterMoveNextControl = True
        Me.txtJob.Location = New System.Drawing.Point(13, 105)
        Me.txtJob.Name = "txtJob"
        Me.txtJob.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtJob.Size = New System.Drawing.Size(172, 28)
        Me.txtJob.StyleController = Me.LayoutControl1
        Me.txtJob.TabIndex = 11
        '
        'txtNationalityCode
        '
        Me.txtNationalityCode.EditValue = ""
        Me.txtNationalityCode.EnterMoveNextControl = True
        Me.txtNationalityCode.Location = New System.Drawing.Point(350, 268)
        Me.txtNationalityCode.Name = "txtNationalityCode"
        Me.txtNationalityCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNationalityCode.Size = New System.Drawing.Size(166, 28)
        Me.txtNationalityCode.StyleController = Me.LayoutControl1
        Me.txtNationalityCode.TabIndex = 8
        '
        'txtEmergencyMobile
        '
        Me.txtEmergencyMobile.EditValue = ""
        Me.txtEmergencyMobile.EnterMoveNextControl = True
        Me.txtEmergencyMobile.Location = New System.Drawing.Point(350, 204)
        Me.txtEmergencyMobile.Name = "txtEmergencyMobile"
        Me.txtEmergencyMobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtEmergencyMobile.Size = New System.Drawing.Size(166, 28)
        Me.txtEmergencyMobile.StyleController = Me.LayoutControl1
        Me.txtEmergencyMobile.TabIndex = 6
        '
        'txtMobile2
        '
        Me.txtMobile2.EditValue = ""
        Me.txtMobile2.EnterMoveNextControl = True
        Me.txtMobile2.Location = New System.Drawing.Point(350, 140)
        Me.txtMobile2.Name = "txtMobile2"
        Me.txtMobile2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMobile2.Size = New System.Drawing.Size(166, 28)
        Me.txtMobile2.StyleController = Me.LayoutControl1
        Me.txtMobile2.TabIndex = 4
        '
        'txtEmergencyPhone
        '
        Me.txtEmergencyPhone.EditValue = ""
        Me.txtEmergencyPhone.EnterMoveNextControl = True
        Me.txtEmergencyPhone.Location = New System.Drawing.Point(350, 172)
        Me.txtEmergencyPhone.Name = "txtEmergencyPhone"
        Me.txtEmergencyPhone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtEmergencyPhone.Size = New System.Drawing.Size(166, 28)
        Me.txtEmergencyPhone.StyleController = Me.LayoutControl1
        Me.txtEmergencyPhone.TabIndex = 5
        '
        'txtName
        '
        Me.txtName.EditValue = ""
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(350, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtName.Size = New System.Drawing.Size(166, 28)
        Me.txtName.StyleController = Me.LayoutControl1
        Me.txtName.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "نام خود را وارد نمائید"
        Me.DxValidationProvider1.SetValidationRule(Me.txtName, ConditionValidationRule1)
        '
        'txtPhone
        '
        Me.txtPhone.EditValue = ""
        Me.txtPhone.EnterMoveNextControl = True
        Me.txtPhone.Location = New System.Drawing.Point(350, 108)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPhone.Size = New System.Drawing.Size(166, 28)
        Me.txtPhone.StyleController = Me.LayoutControl1
        Me.txtPhone.TabIndex = 3
        '
        'CalcEditMoney
        '
        Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditMoney.Location = New System.Drawing.Point(13, 41)
        Me.CalcEditMoney.Name = "CalcEditMoney"
        Me.CalcEditMoney.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditMoney.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditMoney.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CalcEditMoney.Properties.DisplayFormat.FormatString = "#,###,### ریال"
        Me.CalcEditMoney.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditMoney.Properties.Mask.EditMask = "#,###,###"
        Me.CalcEditMoney.Properties.MaxLength = 10
        Me.CalcEditMoney.Size = New System.Drawing.Size(172, 28)
        Me.CalcEditMoney.StyleController = Me.LayoutControl1
        Me.CalcEditMoney.TabIndex = 9
        '
        'txtEmail
        '
        Me.txtEmail.EditValue = ""
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(350, 76)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Mask.EditMask = "[A-Za-z0-9._%+-]+@[A-Za-z0-9.-]+\.[A-Za-z]+"
        Me.txtEmail.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(166, 28)
        Me.txtEmail.StyleController = Me.LayoutControl1
        Me.txtEmail.TabIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlGroup3, Me.LayoutControlGroup2, Me.LayoutControlItem14, Me.EmptySpaceItem1, Me.LayoutControlItem16, Me.LayoutControlItem17})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(651, 340)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtName
        Me.LayoutControlItem1.Location = New System.Drawing.Point(338, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem1.Text = "نام و نام خانوادگی :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtMobile1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(338, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem2.Text = "تلفن همراه 1 :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtEmail
        Me.LayoutControlItem4.Location = New System.Drawing.Point(338, 64)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem4.Text = "پست الکترونیکی :"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtPhone
        Me.LayoutControlItem5.Location = New System.Drawing.Point(338, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem5.Text = "تلفن ثابت :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtMobile2
        Me.LayoutControlItem6.Location = New System.Drawing.Point(338, 128)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem6.Text = "تلفن همراه 2 :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtEmergencyPhone
        Me.LayoutControlItem7.Location = New System.Drawing.Point(338, 160)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem7.Text = "تلفن ضروری(ثابت) :"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtEmergencyMobile
        Me.LayoutControlItem8.Location = New System.Drawing.Point(338, 192)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem8.Text = "تلفن ضروری(همراه) :"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtNationalityCode
        Me.LayoutControlItem10.Location = New System.Drawing.Point(338, 256)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem10.Text = "کد ملی :"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(301, 64)
        Me.LayoutControlGroup3.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
        Me.LayoutControlGroup3.Text = "مالی"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CalcEditMoney
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(299, 32)
        Me.LayoutControlItem3.Text = "موجودی اولیه:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(301, 132)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
        Me.LayoutControlGroup2.Text = "قرارداد"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtJob
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(299, 32)
        Me.LayoutControlItem11.Text = "شغل:"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePicker1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(299, 34)
        Me.LayoutControlItem12.Text = "تاریخ شروع قرارداد:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.PersianDatePicker2
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(299, 34)
        Me.LayoutControlItem13.Text = "تاریخ پایان قرارداد:"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.MemoExEditComment
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 196)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(301, 124)
        Me.LayoutControlItem14.Text = "توضیحات:"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(120, 21)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(301, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(37, 320)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.txtBankAccount
        Me.LayoutControlItem16.Location = New System.Drawing.Point(338, 288)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem16.Text = "شماره حساب بانکی :"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(120, 21)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.memoEmergencyAddress
        Me.LayoutControlItem17.Location = New System.Drawing.Point(338, 224)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(293, 32)
        Me.LayoutControlItem17.Text = "آدرس ضروری:"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(120, 21)
        '
        'DxValidationProvider1
        '
        '
        'mngPeopleAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(651, 389)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngPeopleAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت مشتری جدید | ثبت اطلاعات مشتری"
        CType(Me.txtMobile1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.memoEmergencyAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJob.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalityCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmergencyMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobile2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmergencyPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMobile1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents CalcEditMoney As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmergencyPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMobile2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtEmergencyMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNationalityCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtJob As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtBankAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents memoEmergencyAddress As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
End Class
