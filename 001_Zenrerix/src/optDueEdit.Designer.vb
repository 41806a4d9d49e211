<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueEdit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkEditNoPenalty = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoPenalty = New DevExpress.XtraEditors.CheckEdit()
        Me.CalcEditDecrementAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.chkDecreaseAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIncreaseAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.CalcEditIncrementAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerDeadlineDate = New PersianDatePicker.PersianDatePicker()
        Me.chkEditDeadlineDate = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEditComment = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEditDate = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEditAdditionalTitle = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEditDuesKind = New DevExpress.XtraEditors.CheckEdit()
        Me.PersonUnitSelector1 = New Zenrerix.PersonUnitSelector()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.txtAdditionalTitle = New DevExpress.XtraEditors.TextEdit()
        Me.DuesKindSelector1 = New Zenrerix.DuesKindSelector()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditValue = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciPerson = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDuesKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAdditionalTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonUnit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditDuesKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditAdditionalTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciIncreaseAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciIncreaseAmountCheck = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIncreaseAmount = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lciDecreaseAmountCheck = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDecreaseAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDecreaseAmount = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lciNoPenalty = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEditNoPenalty = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkEditNoPenalty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoPenalty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditDecrementAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDecreaseAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncreaseAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditIncrementAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEditDeadlineDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEditDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEditAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEditDuesKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAdditionalTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPersonUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditDuesKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditAdditionalTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciIncreaseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciIncreaseAmountCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncreaseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDecreaseAmountCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDecreaseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDecreaseAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNoPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEditNoPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 402)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(130, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.chkEditNoPenalty)
        Me.LayoutControl1.Controls.Add(Me.chkNoPenalty)
        Me.LayoutControl1.Controls.Add(Me.CalcEditDecrementAmount)
        Me.LayoutControl1.Controls.Add(Me.chkDecreaseAmount)
        Me.LayoutControl1.Controls.Add(Me.chkIncreaseAmount)
        Me.LayoutControl1.Controls.Add(Me.CalcEditIncrementAmount)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDeadlineDate)
        Me.LayoutControl1.Controls.Add(Me.chkEditDeadlineDate)
        Me.LayoutControl1.Controls.Add(Me.chkEditComment)
        Me.LayoutControl1.Controls.Add(Me.chkEditDate)
        Me.LayoutControl1.Controls.Add(Me.chkEditAdditionalTitle)
        Me.LayoutControl1.Controls.Add(Me.chkEditDuesKind)
        Me.LayoutControl1.Controls.Add(Me.PersonUnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.txtAdditionalTitle)
        Me.LayoutControl1.Controls.Add(Me.DuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(429, 132, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(374, 452)
        Me.LayoutControl1.TabIndex = 45
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkEditNoPenalty
        '
        Me.chkEditNoPenalty.Location = New System.Drawing.Point(340, 336)
        Me.chkEditNoPenalty.Name = "chkEditNoPenalty"
        Me.chkEditNoPenalty.Properties.Caption = ""
        Me.chkEditNoPenalty.Size = New System.Drawing.Size(22, 19)
        Me.chkEditNoPenalty.StyleController = Me.LayoutControl1
        Me.chkEditNoPenalty.TabIndex = 109
        '
        'chkNoPenalty
        '
        Me.chkNoPenalty.AutoSizeInLayoutControl = True
        Me.chkNoPenalty.Location = New System.Drawing.Point(203, 336)
        Me.chkNoPenalty.Name = "chkNoPenalty"
        Me.chkNoPenalty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkNoPenalty.Properties.Appearance.Options.UseFont = True
        Me.chkNoPenalty.Properties.Appearance.Options.UseTextOptions = True
        Me.chkNoPenalty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkNoPenalty.Properties.Caption = "بدون جریمه"
        Me.chkNoPenalty.Size = New System.Drawing.Size(133, 25)
        Me.chkNoPenalty.StyleController = Me.LayoutControl1
        Me.chkNoPenalty.TabIndex = 99
        '
        'CalcEditDecrementAmount
        '
        Me.CalcEditDecrementAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditDecrementAmount.Location = New System.Drawing.Point(97, 220)
        Me.CalcEditDecrementAmount.Name = "CalcEditDecrementAmount"
        Me.CalcEditDecrementAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditDecrementAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditDecrementAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditDecrementAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditDecrementAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditDecrementAmount.Size = New System.Drawing.Size(172, 20)
        Me.CalcEditDecrementAmount.StyleController = Me.LayoutControl1
        Me.CalcEditDecrementAmount.TabIndex = 47
        '
        'chkDecreaseAmount
        '
        Me.chkDecreaseAmount.Location = New System.Drawing.Point(340, 220)
        Me.chkDecreaseAmount.Name = "chkDecreaseAmount"
        Me.chkDecreaseAmount.Properties.Caption = ""
        Me.chkDecreaseAmount.Size = New System.Drawing.Size(22, 19)
        Me.chkDecreaseAmount.StyleController = Me.LayoutControl1
        Me.chkDecreaseAmount.TabIndex = 108
        '
        'chkIncreaseAmount
        '
        Me.chkIncreaseAmount.Location = New System.Drawing.Point(340, 196)
        Me.chkIncreaseAmount.Name = "chkIncreaseAmount"
        Me.chkIncreaseAmount.Properties.Caption = ""
        Me.chkIncreaseAmount.Size = New System.Drawing.Size(22, 19)
        Me.chkIncreaseAmount.StyleController = Me.LayoutControl1
        Me.chkIncreaseAmount.TabIndex = 107
        '
        'CalcEditIncrementAmount
        '
        Me.CalcEditIncrementAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditIncrementAmount.Location = New System.Drawing.Point(99, 196)
        Me.CalcEditIncrementAmount.Name = "CalcEditIncrementAmount"
        Me.CalcEditIncrementAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditIncrementAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditIncrementAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditIncrementAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditIncrementAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditIncrementAmount.Size = New System.Drawing.Size(170, 20)
        Me.CalcEditIncrementAmount.StyleController = Me.LayoutControl1
        Me.CalcEditIncrementAmount.TabIndex = 46
        '
        'PersianDatePickerDeadlineDate
        '
        Me.PersianDatePickerDeadlineDate.EnterMoveNextControl = False
        Me.PersianDatePickerDeadlineDate.LoadEmpty = True
        Me.PersianDatePickerDeadlineDate.Location = New System.Drawing.Point(12, 302)
        Me.PersianDatePickerDeadlineDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDeadlineDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDeadlineDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDeadlineDate.Name = "PersianDatePickerDeadlineDate"
        Me.PersianDatePickerDeadlineDate.ReadOnly = False
        Me.PersianDatePickerDeadlineDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDeadlineDate.Serial = ""
        Me.PersianDatePickerDeadlineDate.Size = New System.Drawing.Size(257, 30)
        Me.PersianDatePickerDeadlineDate.TabIndex = 46
        '
        'chkEditDeadlineDate
        '
        Me.chkEditDeadlineDate.Location = New System.Drawing.Point(340, 302)
        Me.chkEditDeadlineDate.Name = "chkEditDeadlineDate"
        Me.chkEditDeadlineDate.Properties.Caption = ""
        Me.chkEditDeadlineDate.Size = New System.Drawing.Size(22, 19)
        Me.chkEditDeadlineDate.StyleController = Me.LayoutControl1
        Me.chkEditDeadlineDate.TabIndex = 106
        '
        'chkEditComment
        '
        Me.chkEditComment.Location = New System.Drawing.Point(340, 278)
        Me.chkEditComment.Name = "chkEditComment"
        Me.chkEditComment.Properties.Caption = ""
        Me.chkEditComment.Size = New System.Drawing.Size(22, 19)
        Me.chkEditComment.StyleController = Me.LayoutControl1
        Me.chkEditComment.TabIndex = 105
        '
        'chkEditDate
        '
        Me.chkEditDate.Location = New System.Drawing.Point(340, 244)
        Me.chkEditDate.Name = "chkEditDate"
        Me.chkEditDate.Properties.Caption = ""
        Me.chkEditDate.Size = New System.Drawing.Size(22, 19)
        Me.chkEditDate.StyleController = Me.LayoutControl1
        Me.chkEditDate.TabIndex = 104
        '
        'chkEditAdditionalTitle
        '
        Me.chkEditAdditionalTitle.Location = New System.Drawing.Point(330, 44)
        Me.chkEditAdditionalTitle.Name = "chkEditAdditionalTitle"
        Me.chkEditAdditionalTitle.Properties.Caption = ""
        Me.chkEditAdditionalTitle.Size = New System.Drawing.Size(32, 19)
        Me.chkEditAdditionalTitle.StyleController = Me.LayoutControl1
        Me.chkEditAdditionalTitle.TabIndex = 103
        '
        'chkEditDuesKind
        '
        Me.chkEditDuesKind.Location = New System.Drawing.Point(330, 12)
        Me.chkEditDuesKind.Name = "chkEditDuesKind"
        Me.chkEditDuesKind.Properties.Caption = ""
        Me.chkEditDuesKind.Size = New System.Drawing.Size(32, 19)
        Me.chkEditDuesKind.StyleController = Me.LayoutControl1
        Me.chkEditDuesKind.TabIndex = 102
        '
        'PersonUnitSelector1
        '
        Me.PersonUnitSelector1.CanClear = True
        Me.PersonUnitSelector1.EditValue = 0
        Me.PersonUnitSelector1.Location = New System.Drawing.Point(12, 136)
        Me.PersonUnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonUnitSelector1.Name = "PersonUnitSelector1"
        Me.PersonUnitSelector1.ReadOnly = False
        Me.PersonUnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonUnitSelector1.Size = New System.Drawing.Size(283, 32)
        Me.PersonUnitSelector1.TabIndex = 101
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(12, 68)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(283, 28)
        Me.GroupSelector1.TabIndex = 100
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 100)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(283, 32)
        Me.PersonSelector1.TabIndex = 98
        Me.PersonSelector1.WithUnknown = False
        '
        'txtAdditionalTitle
        '
        Me.txtAdditionalTitle.Location = New System.Drawing.Point(12, 44)
        Me.txtAdditionalTitle.Name = "txtAdditionalTitle"
        Me.txtAdditionalTitle.Size = New System.Drawing.Size(247, 20)
        Me.txtAdditionalTitle.StyleController = Me.LayoutControl1
        Me.txtAdditionalTitle.TabIndex = 97
        '
        'DuesKindSelector1
        '
        Me.DuesKindSelector1.CanClear = True
        Me.DuesKindSelector1.EditValue = New Integer?(0)
        Me.DuesKindSelector1.Location = New System.Drawing.Point(12, 12)
        Me.DuesKindSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.DuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.DuesKindSelector1.Name = "DuesKindSelector1"
        Me.DuesKindSelector1.ReadOnly = False
        Me.DuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DuesKindSelector1.Size = New System.Drawing.Size(247, 28)
        Me.DuesKindSelector1.TabIndex = 96
        Me.DuesKindSelector1.WithSystemDuesTypes = False
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(220, 402)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(142, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 5
        Me.btnSaveChanges.Text = "ذخیره"
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 278)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.MaxLength = 255
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(257, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 3
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 244)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = ""
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(257, 30)
        Me.PersianDatePickerDate.TabIndex = 2
        '
        'CalcEditValue
        '
        Me.CalcEditValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditValue.Location = New System.Drawing.Point(12, 172)
        Me.CalcEditValue.Name = "CalcEditValue"
        Me.CalcEditValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValue.Size = New System.Drawing.Size(283, 20)
        Me.CalcEditValue.StyleController = Me.LayoutControl1
        Me.CalcEditValue.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule1.ErrorText = ""
        ConditionValidationRule1.Value1 = 0R
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditValue, ConditionValidationRule1)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAmount, Me.lciDate, Me.lciComment, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.lciPerson, Me.lciGroup, Me.lciDuesKind, Me.lciAdditionalTitle, Me.lciPersonUnit, Me.lciEditDuesKind, Me.lciEditAdditionalTitle, Me.lciEditDate, Me.lciEditComment, Me.lciEditDeadlineDate, Me.lciDeadlineDate, Me.lciIncreaseAmount, Me.lciIncreaseAmountCheck, Me.lblIncreaseAmount, Me.lciDecreaseAmountCheck, Me.lciDecreaseAmount, Me.lblDecreaseAmount, Me.lciNoPenalty, Me.lciEditNoPenalty, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(374, 452)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciAmount
        '
        Me.lciAmount.Control = Me.CalcEditValue
        Me.lciAmount.Location = New System.Drawing.Point(0, 160)
        Me.lciAmount.Name = "lciAmount"
        Me.lciAmount.Size = New System.Drawing.Size(354, 24)
        Me.lciAmount.Text = "مبلغ:"
        Me.lciAmount.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciDate
        '
        Me.lciDate.Control = Me.PersianDatePickerDate
        Me.lciDate.Location = New System.Drawing.Point(0, 232)
        Me.lciDate.Name = "lciDate"
        Me.lciDate.Size = New System.Drawing.Size(328, 34)
        Me.lciDate.Text = "تاریخ:"
        Me.lciDate.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciComment
        '
        Me.lciComment.Control = Me.MemoExEditComment
        Me.lciComment.Location = New System.Drawing.Point(0, 266)
        Me.lciComment.Name = "lciComment"
        Me.lciComment.Size = New System.Drawing.Size(328, 24)
        Me.lciComment.Text = "شرح:"
        Me.lciComment.TextSize = New System.Drawing.Size(64, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 390)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(134, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnSaveChanges
        Me.LayoutControlItem8.Location = New System.Drawing.Point(208, 390)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(146, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(134, 390)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(74, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 353)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(354, 37)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciPerson
        '
        Me.lciPerson.Control = Me.PersonSelector1
        Me.lciPerson.Location = New System.Drawing.Point(0, 88)
        Me.lciPerson.Name = "lciPerson"
        Me.lciPerson.Size = New System.Drawing.Size(354, 36)
        Me.lciPerson.Text = "کاربر:"
        Me.lciPerson.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciGroup
        '
        Me.lciGroup.Control = Me.GroupSelector1
        Me.lciGroup.Location = New System.Drawing.Point(0, 56)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(354, 32)
        Me.lciGroup.Text = "گروه:"
        Me.lciGroup.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciDuesKind
        '
        Me.lciDuesKind.Control = Me.DuesKindSelector1
        Me.lciDuesKind.Location = New System.Drawing.Point(0, 0)
        Me.lciDuesKind.Name = "lciDuesKind"
        Me.lciDuesKind.Size = New System.Drawing.Size(318, 32)
        Me.lciDuesKind.Text = "نوع وجه:"
        Me.lciDuesKind.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciAdditionalTitle
        '
        Me.lciAdditionalTitle.Control = Me.txtAdditionalTitle
        Me.lciAdditionalTitle.Location = New System.Drawing.Point(0, 32)
        Me.lciAdditionalTitle.Name = "lciAdditionalTitle"
        Me.lciAdditionalTitle.Size = New System.Drawing.Size(318, 24)
        Me.lciAdditionalTitle.Text = "عنوان اختیاری:"
        Me.lciAdditionalTitle.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciPersonUnit
        '
        Me.lciPersonUnit.Control = Me.PersonUnitSelector1
        Me.lciPersonUnit.Location = New System.Drawing.Point(0, 124)
        Me.lciPersonUnit.Name = "lciPersonUnit"
        Me.lciPersonUnit.Size = New System.Drawing.Size(354, 36)
        Me.lciPersonUnit.Text = "واحد اصلی کاربر:"
        Me.lciPersonUnit.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciEditDuesKind
        '
        Me.lciEditDuesKind.Control = Me.chkEditDuesKind
        Me.lciEditDuesKind.Location = New System.Drawing.Point(318, 0)
        Me.lciEditDuesKind.Name = "lciEditDuesKind"
        Me.lciEditDuesKind.Size = New System.Drawing.Size(36, 32)
        Me.lciEditDuesKind.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditDuesKind.TextVisible = False
        Me.lciEditDuesKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciEditAdditionalTitle
        '
        Me.lciEditAdditionalTitle.Control = Me.chkEditAdditionalTitle
        Me.lciEditAdditionalTitle.Location = New System.Drawing.Point(318, 32)
        Me.lciEditAdditionalTitle.Name = "lciEditAdditionalTitle"
        Me.lciEditAdditionalTitle.Size = New System.Drawing.Size(36, 24)
        Me.lciEditAdditionalTitle.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditAdditionalTitle.TextVisible = False
        Me.lciEditAdditionalTitle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciEditDate
        '
        Me.lciEditDate.Control = Me.chkEditDate
        Me.lciEditDate.Location = New System.Drawing.Point(328, 232)
        Me.lciEditDate.MaxSize = New System.Drawing.Size(26, 23)
        Me.lciEditDate.MinSize = New System.Drawing.Size(26, 23)
        Me.lciEditDate.Name = "lciEditDate"
        Me.lciEditDate.Size = New System.Drawing.Size(26, 34)
        Me.lciEditDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciEditDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditDate.TextVisible = False
        Me.lciEditDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciEditComment
        '
        Me.lciEditComment.Control = Me.chkEditComment
        Me.lciEditComment.Location = New System.Drawing.Point(328, 266)
        Me.lciEditComment.Name = "lciEditComment"
        Me.lciEditComment.Size = New System.Drawing.Size(26, 24)
        Me.lciEditComment.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditComment.TextVisible = False
        Me.lciEditComment.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciEditDeadlineDate
        '
        Me.lciEditDeadlineDate.Control = Me.chkEditDeadlineDate
        Me.lciEditDeadlineDate.Location = New System.Drawing.Point(328, 290)
        Me.lciEditDeadlineDate.MaxSize = New System.Drawing.Size(26, 23)
        Me.lciEditDeadlineDate.MinSize = New System.Drawing.Size(26, 23)
        Me.lciEditDeadlineDate.Name = "lciEditDeadlineDate"
        Me.lciEditDeadlineDate.Size = New System.Drawing.Size(26, 34)
        Me.lciEditDeadlineDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciEditDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditDeadlineDate.TextVisible = False
        Me.lciEditDeadlineDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciDeadlineDate
        '
        Me.lciDeadlineDate.Control = Me.PersianDatePickerDeadlineDate
        Me.lciDeadlineDate.Location = New System.Drawing.Point(0, 290)
        Me.lciDeadlineDate.Name = "lciDeadlineDate"
        Me.lciDeadlineDate.Size = New System.Drawing.Size(328, 34)
        Me.lciDeadlineDate.Text = "ضرب الاجل:"
        Me.lciDeadlineDate.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciIncreaseAmount
        '
        Me.lciIncreaseAmount.Control = Me.CalcEditIncrementAmount
        Me.lciIncreaseAmount.Enabled = False
        Me.lciIncreaseAmount.Location = New System.Drawing.Point(87, 184)
        Me.lciIncreaseAmount.Name = "lciIncreaseAmount"
        Me.lciIncreaseAmount.Size = New System.Drawing.Size(241, 24)
        Me.lciIncreaseAmount.Text = "تاییدی:"
        Me.lciIncreaseAmount.TextSize = New System.Drawing.Size(64, 13)
        '
        'lciIncreaseAmountCheck
        '
        Me.lciIncreaseAmountCheck.Control = Me.chkIncreaseAmount
        Me.lciIncreaseAmountCheck.Location = New System.Drawing.Point(328, 184)
        Me.lciIncreaseAmountCheck.Name = "lciIncreaseAmountCheck"
        Me.lciIncreaseAmountCheck.Size = New System.Drawing.Size(26, 24)
        Me.lciIncreaseAmountCheck.TextSize = New System.Drawing.Size(0, 0)
        Me.lciIncreaseAmountCheck.TextVisible = False
        '
        'lblIncreaseAmount
        '
        Me.lblIncreaseAmount.AllowHotTrack = False
        Me.lblIncreaseAmount.Location = New System.Drawing.Point(0, 184)
        Me.lblIncreaseAmount.Name = "lblIncreaseAmount"
        Me.lblIncreaseAmount.Size = New System.Drawing.Size(87, 24)
        Me.lblIncreaseAmount.Text = "افزایش مبلغ:"
        Me.lblIncreaseAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblIncreaseAmount.TextSize = New System.Drawing.Size(83, 13)
        '
        'lciDecreaseAmountCheck
        '
        Me.lciDecreaseAmountCheck.Control = Me.chkDecreaseAmount
        Me.lciDecreaseAmountCheck.Location = New System.Drawing.Point(328, 208)
        Me.lciDecreaseAmountCheck.Name = "lciDecreaseAmountCheck"
        Me.lciDecreaseAmountCheck.Size = New System.Drawing.Size(26, 24)
        Me.lciDecreaseAmountCheck.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDecreaseAmountCheck.TextVisible = False
        '
        'lciDecreaseAmount
        '
        Me.lciDecreaseAmount.Control = Me.CalcEditDecrementAmount
        Me.lciDecreaseAmount.Enabled = False
        Me.lciDecreaseAmount.Location = New System.Drawing.Point(85, 208)
        Me.lciDecreaseAmount.Name = "lciDecreaseAmount"
        Me.lciDecreaseAmount.Size = New System.Drawing.Size(243, 24)
        Me.lciDecreaseAmount.Text = "کاهشی:"
        Me.lciDecreaseAmount.TextSize = New System.Drawing.Size(64, 13)
        '
        'lblDecreaseAmount
        '
        Me.lblDecreaseAmount.AllowHotTrack = False
        Me.lblDecreaseAmount.Location = New System.Drawing.Point(0, 208)
        Me.lblDecreaseAmount.Name = "lblDecreaseAmount"
        Me.lblDecreaseAmount.Size = New System.Drawing.Size(85, 24)
        Me.lblDecreaseAmount.Text = "کاهش مبلغ:"
        Me.lblDecreaseAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblDecreaseAmount.TextSize = New System.Drawing.Size(81, 13)
        '
        'lciNoPenalty
        '
        Me.lciNoPenalty.Control = Me.chkNoPenalty
        Me.lciNoPenalty.Location = New System.Drawing.Point(191, 324)
        Me.lciNoPenalty.Name = "lciNoPenalty"
        Me.lciNoPenalty.Size = New System.Drawing.Size(137, 29)
        Me.lciNoPenalty.TextSize = New System.Drawing.Size(0, 0)
        Me.lciNoPenalty.TextVisible = False
        '
        'lciEditNoPenalty
        '
        Me.lciEditNoPenalty.Control = Me.chkEditNoPenalty
        Me.lciEditNoPenalty.Location = New System.Drawing.Point(328, 324)
        Me.lciEditNoPenalty.MaxSize = New System.Drawing.Size(26, 23)
        Me.lciEditNoPenalty.MinSize = New System.Drawing.Size(26, 23)
        Me.lciEditNoPenalty.Name = "lciEditNoPenalty"
        Me.lciEditNoPenalty.Size = New System.Drawing.Size(26, 29)
        Me.lciEditNoPenalty.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciEditNoPenalty.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEditNoPenalty.TextVisible = False
        Me.lciEditNoPenalty.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 324)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(191, 29)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'optDueEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(374, 452)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDueEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ویرایش وجوه"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkEditNoPenalty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoPenalty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditDecrementAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDecreaseAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncreaseAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditIncrementAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEditDeadlineDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEditDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEditAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEditDuesKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdditionalTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAdditionalTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPersonUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditDuesKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditAdditionalTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciIncreaseAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciIncreaseAmountCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncreaseAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDecreaseAmountCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDecreaseAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDecreaseAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNoPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEditNoPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents CalcEditValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DuesKindSelector1 As DuesKindSelector
    Friend WithEvents lciDuesKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAdditionalTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciAdditionalTitle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents lciPerson As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonUnitSelector1 As PersonUnitSelector
    Friend WithEvents lciPersonUnit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkEditDuesKind As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciEditDuesKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkEditAdditionalTitle As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciEditAdditionalTitle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkEditDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciEditDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkEditComment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciEditComment As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDeadlineDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents chkEditDeadlineDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciEditDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkIncreaseAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CalcEditIncrementAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciIncreaseAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciIncreaseAmountCheck As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblIncreaseAmount As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents CalcEditDecrementAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkDecreaseAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciDecreaseAmountCheck As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDecreaseAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDecreaseAmount As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents chkEditNoPenalty As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNoPenalty As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciNoPenalty As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciEditNoPenalty As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
