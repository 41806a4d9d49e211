<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngPenaltyProfileEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngPenaltyProfileEdit))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtTotalDuesTo = New DevExpress.XtraEditors.TextEdit()
        Me.chkTotalDuesToOn = New DevExpress.XtraEditors.CheckEdit()
        Me.txtTotalDuesFrom = New DevExpress.XtraEditors.TextEdit()
        Me.chkTotalDuesFromOn = New DevExpress.XtraEditors.CheckEdit()
        Me.rdgrppMonthlyOrDaily = New DevExpress.XtraEditors.RadioGroup()
        Me.txtTilte = New DevExpress.XtraEditors.TextEdit()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.rdgrpPenaltyUntil = New DevExpress.XtraEditors.RadioGroup()
        Me.spnedtNumberOfOccurrence = New DevExpress.XtraEditors.SpinEdit()
        Me.chkOnlyForLastDue = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerValidDateTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerValidDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.tsActive = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkValidDateToOn = New DevExpress.XtraEditors.CheckEdit()
        Me.chkValidDateFromOn = New DevExpress.XtraEditors.CheckEdit()
        Me.txtValidAmountTo = New DevExpress.XtraEditors.TextEdit()
        Me.chkValidAmountToOn = New DevExpress.XtraEditors.CheckEdit()
        Me.spnedtPaymentDeadlineDays = New DevExpress.XtraEditors.SpinEdit()
        Me.rdrgrpPenaltyKind = New DevExpress.XtraEditors.RadioGroup()
        Me.spnedtPercent = New DevExpress.XtraEditors.SpinEdit()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtValidAmountFrom = New DevExpress.XtraEditors.TextEdit()
        Me.chkAfterSpecifiedDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.chkValidAmountFromOn = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNopenaltyForEmptyUnits = New DevExpress.XtraEditors.CheckEdit()
        Me.lcgPenalty = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciActive = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAllDuesPenalty = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciValidAmountFromOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciValidAmountToOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciValidDateFromOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciValidDateToOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNumberOfOccurrence1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciAllDuesNumberOfOccurrence2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTotalDuesFromOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTotalDuesToOn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtTotalDuesTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTotalDuesToOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDuesFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTotalDuesFromOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrppMonthlyOrDaily.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpPenaltyUntil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtNumberOfOccurrence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyForLastDue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValidDateToOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValidDateFromOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidAmountTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValidAmountToOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaymentDeadlineDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPenaltyKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidAmountFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAfterSpecifiedDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValidAmountFromOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNopenaltyForEmptyUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciActive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAllDuesPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciValidAmountFromOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciValidAmountToOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciValidDateFromOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciValidDateToOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNumberOfOccurrence1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAllDuesNumberOfOccurrence2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTotalDuesFromOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTotalDuesToOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutControl1.Controls.Add(Me.txtTotalDuesTo)
        Me.LayoutControl1.Controls.Add(Me.chkTotalDuesToOn)
        Me.LayoutControl1.Controls.Add(Me.txtTotalDuesFrom)
        Me.LayoutControl1.Controls.Add(Me.chkTotalDuesFromOn)
        Me.LayoutControl1.Controls.Add(Me.rdgrppMonthlyOrDaily)
        Me.LayoutControl1.Controls.Add(Me.txtTilte)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.rdgrpPenaltyUntil)
        Me.LayoutControl1.Controls.Add(Me.spnedtNumberOfOccurrence)
        Me.LayoutControl1.Controls.Add(Me.chkOnlyForLastDue)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerValidDateTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerValidDateFrom)
        Me.LayoutControl1.Controls.Add(Me.tsActive)
        Me.LayoutControl1.Controls.Add(Me.chkValidDateToOn)
        Me.LayoutControl1.Controls.Add(Me.chkValidDateFromOn)
        Me.LayoutControl1.Controls.Add(Me.txtValidAmountTo)
        Me.LayoutControl1.Controls.Add(Me.chkValidAmountToOn)
        Me.LayoutControl1.Controls.Add(Me.spnedtPaymentDeadlineDays)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPenaltyKind)
        Me.LayoutControl1.Controls.Add(Me.spnedtPercent)
        Me.LayoutControl1.Controls.Add(Me.txtAmount)
        Me.LayoutControl1.Controls.Add(Me.txtValidAmountFrom)
        Me.LayoutControl1.Controls.Add(Me.chkAfterSpecifiedDeadline)
        Me.LayoutControl1.Controls.Add(Me.chkValidAmountFromOn)
        Me.LayoutControl1.Controls.Add(Me.chkNopenaltyForEmptyUnits)
        Me.LayoutControl1.Location = New System.Drawing.Point(7, 7)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(724, 293, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.lcgPenalty
        Me.LayoutControl1.Size = New System.Drawing.Size(656, 495)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtTotalDuesTo
        '
        Me.txtTotalDuesTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDuesTo.EditValue = ""
        Me.txtTotalDuesTo.Location = New System.Drawing.Point(313, 461)
        Me.txtTotalDuesTo.Name = "txtTotalDuesTo"
        Me.txtTotalDuesTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtTotalDuesTo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalDuesTo.Properties.DisplayFormat.FormatString = "n0"
        Me.txtTotalDuesTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalDuesTo.Properties.Mask.EditMask = "n0"
        Me.txtTotalDuesTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalDuesTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotalDuesTo.Size = New System.Drawing.Size(99, 28)
        Me.txtTotalDuesTo.StyleController = Me.LayoutControl1
        Me.txtTotalDuesTo.TabIndex = 97
        '
        'chkTotalDuesToOn
        '
        Me.chkTotalDuesToOn.EditValue = True
        Me.chkTotalDuesToOn.Location = New System.Drawing.Point(416, 461)
        Me.chkTotalDuesToOn.Name = "chkTotalDuesToOn"
        Me.chkTotalDuesToOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkTotalDuesToOn.Properties.Appearance.Options.UseFont = True
        Me.chkTotalDuesToOn.Properties.Caption = "تا در نظر گرفته شود"
        Me.chkTotalDuesToOn.Size = New System.Drawing.Size(234, 25)
        Me.chkTotalDuesToOn.StyleController = Me.LayoutControl1
        Me.chkTotalDuesToOn.TabIndex = 97
        '
        'txtTotalDuesFrom
        '
        Me.txtTotalDuesFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDuesFrom.EditValue = ""
        Me.txtTotalDuesFrom.Location = New System.Drawing.Point(313, 429)
        Me.txtTotalDuesFrom.Name = "txtTotalDuesFrom"
        Me.txtTotalDuesFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtTotalDuesFrom.Properties.Appearance.Options.UseFont = True
        Me.txtTotalDuesFrom.Properties.DisplayFormat.FormatString = "n0"
        Me.txtTotalDuesFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalDuesFrom.Properties.Mask.EditMask = "n0"
        Me.txtTotalDuesFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalDuesFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotalDuesFrom.Size = New System.Drawing.Size(99, 28)
        Me.txtTotalDuesFrom.StyleController = Me.LayoutControl1
        Me.txtTotalDuesFrom.TabIndex = 96
        '
        'chkTotalDuesFromOn
        '
        Me.chkTotalDuesFromOn.EditValue = True
        Me.chkTotalDuesFromOn.Location = New System.Drawing.Point(416, 429)
        Me.chkTotalDuesFromOn.Name = "chkTotalDuesFromOn"
        Me.chkTotalDuesFromOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkTotalDuesFromOn.Properties.Appearance.Options.UseFont = True
        Me.chkTotalDuesFromOn.Properties.Caption = "از در نظر گرفته شود"
        Me.chkTotalDuesFromOn.Size = New System.Drawing.Size(234, 25)
        Me.chkTotalDuesFromOn.StyleController = Me.LayoutControl1
        Me.chkTotalDuesFromOn.TabIndex = 96
        '
        'rdgrppMonthlyOrDaily
        '
        Me.rdgrppMonthlyOrDaily.Location = New System.Drawing.Point(23, 16)
        Me.rdgrppMonthlyOrDaily.Name = "rdgrppMonthlyOrDaily"
        Me.rdgrppMonthlyOrDaily.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrppMonthlyOrDaily.Properties.Appearance.Options.UseFont = True
        Me.rdgrppMonthlyOrDaily.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ماهیانه"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "روزانه")})
        Me.rdgrppMonthlyOrDaily.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrppMonthlyOrDaily.Size = New System.Drawing.Size(74, 60)
        Me.rdgrppMonthlyOrDaily.StyleController = Me.LayoutControl1
        Me.rdgrppMonthlyOrDaily.TabIndex = 96
        '
        'txtTilte
        '
        Me.txtTilte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTilte.EditValue = ""
        Me.txtTilte.Location = New System.Drawing.Point(338, -45)
        Me.txtTilte.Name = "txtTilte"
        Me.txtTilte.Size = New System.Drawing.Size(284, 20)
        Me.txtTilte.StyleController = Me.LayoutControl1
        Me.txtTilte.TabIndex = 96
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "عنوان پروفایل جریمه را وارد کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.txtTilte, ConditionValidationRule1)
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(20, -45)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(280, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 99
        '
        'rdgrpPenaltyUntil
        '
        Me.rdgrpPenaltyUntil.Location = New System.Drawing.Point(421, 109)
        Me.rdgrpPenaltyUntil.Name = "rdgrpPenaltyUntil"
        Me.rdgrpPenaltyUntil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpPenaltyUntil.Properties.Appearance.Options.UseFont = True
        Me.rdgrpPenaltyUntil.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "نا محدود"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "پایان سال"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "پایان ماه", False), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "به تعداد")})
        Me.rdgrpPenaltyUntil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpPenaltyUntil.Size = New System.Drawing.Size(229, 126)
        Me.rdgrpPenaltyUntil.StyleController = Me.LayoutControl1
        Me.rdgrpPenaltyUntil.TabIndex = 98
        '
        'spnedtNumberOfOccurrence
        '
        Me.spnedtNumberOfOccurrence.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtNumberOfOccurrence.Location = New System.Drawing.Point(327, 207)
        Me.spnedtNumberOfOccurrence.Name = "spnedtNumberOfOccurrence"
        Me.spnedtNumberOfOccurrence.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnedtNumberOfOccurrence.Properties.Appearance.Options.UseFont = True
        Me.spnedtNumberOfOccurrence.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtNumberOfOccurrence.Properties.IsFloatValue = False
        Me.spnedtNumberOfOccurrence.Properties.Mask.EditMask = "d"
        Me.spnedtNumberOfOccurrence.Size = New System.Drawing.Size(50, 28)
        Me.spnedtNumberOfOccurrence.StyleController = Me.LayoutControl1
        Me.spnedtNumberOfOccurrence.TabIndex = 98
        '
        'chkOnlyForLastDue
        '
        Me.chkOnlyForLastDue.Location = New System.Drawing.Point(23, 268)
        Me.chkOnlyForLastDue.Name = "chkOnlyForLastDue"
        Me.chkOnlyForLastDue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkOnlyForLastDue.Properties.Appearance.Options.UseFont = True
        Me.chkOnlyForLastDue.Properties.Caption = "فقط برای آخرین شارژ صادر شده محاسبه گردد"
        Me.chkOnlyForLastDue.Size = New System.Drawing.Size(627, 25)
        Me.chkOnlyForLastDue.StyleController = Me.LayoutControl1
        Me.chkOnlyForLastDue.TabIndex = 97
        '
        'PersianDatePickerValidDateTo
        '
        Me.PersianDatePickerValidDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerValidDateTo.LoadEmpty = False
        Me.PersianDatePickerValidDateTo.Location = New System.Drawing.Point(344, 395)
        Me.PersianDatePickerValidDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerValidDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerValidDateTo.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerValidDateTo.Name = "PersianDatePickerValidDateTo"
        Me.PersianDatePickerValidDateTo.ReadOnly = False
        Me.PersianDatePickerValidDateTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerValidDateTo.Serial = "0000000000"
        Me.PersianDatePickerValidDateTo.Size = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerValidDateTo.TabIndex = 100
        '
        'PersianDatePickerValidDateFrom
        '
        Me.PersianDatePickerValidDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerValidDateFrom.LoadEmpty = False
        Me.PersianDatePickerValidDateFrom.Location = New System.Drawing.Point(344, 361)
        Me.PersianDatePickerValidDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerValidDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerValidDateFrom.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerValidDateFrom.Name = "PersianDatePickerValidDateFrom"
        Me.PersianDatePickerValidDateFrom.ReadOnly = False
        Me.PersianDatePickerValidDateFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerValidDateFrom.Serial = "0000000000"
        Me.PersianDatePickerValidDateFrom.Size = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerValidDateFrom.TabIndex = 99
        '
        'tsActive
        '
        Me.tsActive.Location = New System.Drawing.Point(20, -21)
        Me.tsActive.Name = "tsActive"
        Me.tsActive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tsActive.Properties.Appearance.Options.UseFont = True
        Me.tsActive.Properties.OffText = "انصراف"
        Me.tsActive.Properties.OnText = "اشتراک"
        Me.tsActive.Size = New System.Drawing.Size(522, 30)
        Me.tsActive.StyleController = Me.LayoutControl1
        Me.tsActive.TabIndex = 38
        '
        'chkValidDateToOn
        '
        Me.chkValidDateToOn.EditValue = True
        Me.chkValidDateToOn.Location = New System.Drawing.Point(466, 395)
        Me.chkValidDateToOn.Name = "chkValidDateToOn"
        Me.chkValidDateToOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkValidDateToOn.Properties.Appearance.Options.UseFont = True
        Me.chkValidDateToOn.Properties.Caption = "تا در نظر گرفته شود"
        Me.chkValidDateToOn.Size = New System.Drawing.Size(184, 25)
        Me.chkValidDateToOn.StyleController = Me.LayoutControl1
        Me.chkValidDateToOn.TabIndex = 98
        '
        'chkValidDateFromOn
        '
        Me.chkValidDateFromOn.EditValue = True
        Me.chkValidDateFromOn.Location = New System.Drawing.Point(466, 361)
        Me.chkValidDateFromOn.Name = "chkValidDateFromOn"
        Me.chkValidDateFromOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkValidDateFromOn.Properties.Appearance.Options.UseFont = True
        Me.chkValidDateFromOn.Properties.Caption = "از در نظر گرفته شود"
        Me.chkValidDateFromOn.Size = New System.Drawing.Size(184, 25)
        Me.chkValidDateFromOn.StyleController = Me.LayoutControl1
        Me.chkValidDateFromOn.TabIndex = 97
        '
        'txtValidAmountTo
        '
        Me.txtValidAmountTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValidAmountTo.EditValue = ""
        Me.txtValidAmountTo.Location = New System.Drawing.Point(369, 329)
        Me.txtValidAmountTo.Name = "txtValidAmountTo"
        Me.txtValidAmountTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtValidAmountTo.Properties.Appearance.Options.UseFont = True
        Me.txtValidAmountTo.Properties.DisplayFormat.FormatString = "n0"
        Me.txtValidAmountTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtValidAmountTo.Properties.Mask.EditMask = "n0"
        Me.txtValidAmountTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtValidAmountTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtValidAmountTo.Size = New System.Drawing.Size(93, 28)
        Me.txtValidAmountTo.StyleController = Me.LayoutControl1
        Me.txtValidAmountTo.TabIndex = 98
        '
        'chkValidAmountToOn
        '
        Me.chkValidAmountToOn.EditValue = True
        Me.chkValidAmountToOn.Location = New System.Drawing.Point(466, 329)
        Me.chkValidAmountToOn.Name = "chkValidAmountToOn"
        Me.chkValidAmountToOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkValidAmountToOn.Properties.Appearance.Options.UseFont = True
        Me.chkValidAmountToOn.Properties.Caption = "تا در نظر گرفته شود"
        Me.chkValidAmountToOn.Size = New System.Drawing.Size(184, 25)
        Me.chkValidAmountToOn.StyleController = Me.LayoutControl1
        Me.chkValidAmountToOn.TabIndex = 97
        '
        'spnedtPaymentDeadlineDays
        '
        Me.spnedtPaymentDeadlineDays.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtPaymentDeadlineDays.Location = New System.Drawing.Point(562, 34)
        Me.spnedtPaymentDeadlineDays.Name = "spnedtPaymentDeadlineDays"
        Me.spnedtPaymentDeadlineDays.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnedtPaymentDeadlineDays.Properties.Appearance.Options.UseFont = True
        Me.spnedtPaymentDeadlineDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtPaymentDeadlineDays.Properties.IsFloatValue = False
        Me.spnedtPaymentDeadlineDays.Properties.Mask.EditMask = "d"
        Me.spnedtPaymentDeadlineDays.Size = New System.Drawing.Size(56, 28)
        Me.spnedtPaymentDeadlineDays.StyleController = Me.LayoutControl1
        Me.spnedtPaymentDeadlineDays.TabIndex = 2
        '
        'rdrgrpPenaltyKind
        '
        Me.rdrgrpPenaltyKind.Location = New System.Drawing.Point(216, 16)
        Me.rdrgrpPenaltyKind.Name = "rdrgrpPenaltyKind"
        Me.rdrgrpPenaltyKind.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdrgrpPenaltyKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPenaltyKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "نوع جریمه به صورت درصد  از مبالغ"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "نوع جریمه رقم ثابت و تکراری")})
        Me.rdrgrpPenaltyKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrgrpPenaltyKind.Size = New System.Drawing.Size(260, 60)
        Me.rdrgrpPenaltyKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPenaltyKind.TabIndex = 39
        '
        'spnedtPercent
        '
        Me.spnedtPercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtPercent.Location = New System.Drawing.Point(101, 16)
        Me.spnedtPercent.Name = "spnedtPercent"
        Me.spnedtPercent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnedtPercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtPercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtPercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtPercent.StyleController = Me.LayoutControl1
        Me.spnedtPercent.TabIndex = 40
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.EditValue = ""
        Me.txtAmount.Location = New System.Drawing.Point(101, 48)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtAmount.Properties.Appearance.Options.UseFont = True
        Me.txtAmount.Properties.DisplayFormat.FormatString = "n0"
        Me.txtAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.EditMask = "n0"
        Me.txtAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAmount.Size = New System.Drawing.Size(54, 28)
        Me.txtAmount.StyleController = Me.LayoutControl1
        Me.txtAmount.TabIndex = 41
        '
        'txtValidAmountFrom
        '
        Me.txtValidAmountFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValidAmountFrom.EditValue = ""
        Me.txtValidAmountFrom.Location = New System.Drawing.Point(369, 297)
        Me.txtValidAmountFrom.Name = "txtValidAmountFrom"
        Me.txtValidAmountFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtValidAmountFrom.Properties.Appearance.Options.UseFont = True
        Me.txtValidAmountFrom.Properties.DisplayFormat.FormatString = "n0"
        Me.txtValidAmountFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtValidAmountFrom.Properties.Mask.EditMask = "n0"
        Me.txtValidAmountFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtValidAmountFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtValidAmountFrom.Size = New System.Drawing.Size(93, 28)
        Me.txtValidAmountFrom.StyleController = Me.LayoutControl1
        Me.txtValidAmountFrom.TabIndex = 43
        '
        'chkAfterSpecifiedDeadline
        '
        Me.chkAfterSpecifiedDeadline.EditValue = True
        Me.chkAfterSpecifiedDeadline.Location = New System.Drawing.Point(23, 80)
        Me.chkAfterSpecifiedDeadline.Name = "chkAfterSpecifiedDeadline"
        Me.chkAfterSpecifiedDeadline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkAfterSpecifiedDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkAfterSpecifiedDeadline.Properties.Caption = "در صورت عدم پرداخت در مهلت مشخص شده محاسبه شود"
        Me.chkAfterSpecifiedDeadline.Size = New System.Drawing.Size(627, 25)
        Me.chkAfterSpecifiedDeadline.StyleController = Me.LayoutControl1
        Me.chkAfterSpecifiedDeadline.TabIndex = 96
        '
        'chkValidAmountFromOn
        '
        Me.chkValidAmountFromOn.EditValue = True
        Me.chkValidAmountFromOn.Location = New System.Drawing.Point(466, 297)
        Me.chkValidAmountFromOn.Name = "chkValidAmountFromOn"
        Me.chkValidAmountFromOn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkValidAmountFromOn.Properties.Appearance.Options.UseFont = True
        Me.chkValidAmountFromOn.Properties.Caption = "از در نظر گرفته شود"
        Me.chkValidAmountFromOn.Size = New System.Drawing.Size(184, 25)
        Me.chkValidAmountFromOn.StyleController = Me.LayoutControl1
        Me.chkValidAmountFromOn.TabIndex = 42
        '
        'chkNopenaltyForEmptyUnits
        '
        Me.chkNopenaltyForEmptyUnits.Location = New System.Drawing.Point(23, 239)
        Me.chkNopenaltyForEmptyUnits.Name = "chkNopenaltyForEmptyUnits"
        Me.chkNopenaltyForEmptyUnits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkNopenaltyForEmptyUnits.Properties.Appearance.Options.UseFont = True
        Me.chkNopenaltyForEmptyUnits.Properties.Caption = "در صورتی که معوقه وجود نداشته بشد جریمه محاسبه نگردد"
        Me.chkNopenaltyForEmptyUnits.Size = New System.Drawing.Size(627, 25)
        Me.chkNopenaltyForEmptyUnits.StyleController = Me.LayoutControl1
        Me.chkNopenaltyForEmptyUnits.TabIndex = 31
        '
        'lcgPenalty
        '
        Me.lcgPenalty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciActive, Me.lcgAllDuesPenalty, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.lcgPenalty.Location = New System.Drawing.Point(17, -48)
        Me.lcgPenalty.Name = "lcgPenalty"
        Me.lcgPenalty.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgPenalty.Size = New System.Drawing.Size(639, 543)
        Me.lcgPenalty.TextVisible = False
        '
        'lciActive
        '
        Me.lciActive.Control = Me.tsActive
        Me.lciActive.Location = New System.Drawing.Point(0, 24)
        Me.lciActive.Name = "lciActive"
        Me.lciActive.Size = New System.Drawing.Size(637, 34)
        Me.lciActive.Text = "وضعیت"
        Me.lciActive.TextSize = New System.Drawing.Size(108, 13)
        '
        'lcgAllDuesPenalty
        '
        Me.lcgAllDuesPenalty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem12, Me.lciPercent, Me.lciAmount, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.lciValidAmountFromOn, Me.LayoutControlItem17, Me.lciValidAmountToOn, Me.EmptySpaceItem3, Me.EmptySpaceItem2, Me.LayoutControlItem21, Me.lciValidDateFromOn, Me.EmptySpaceItem4, Me.LayoutControlItem22, Me.lciValidDateToOn, Me.EmptySpaceItem5, Me.LayoutControlItem2, Me.lciNumberOfOccurrence1, Me.EmptySpaceItem8, Me.lciAllDuesNumberOfOccurrence2, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem19, Me.lciTotalDuesFromOn, Me.EmptySpaceItem1, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.lciTotalDuesToOn, Me.EmptySpaceItem6})
        Me.lcgAllDuesPenalty.Location = New System.Drawing.Point(0, 58)
        Me.lcgAllDuesPenalty.Name = "lcgAllDuesPenalty"
        Me.lcgAllDuesPenalty.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgAllDuesPenalty.Size = New System.Drawing.Size(637, 483)
        Me.lcgAllDuesPenalty.TextVisible = False
        Me.lcgAllDuesPenalty.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.spnedtPaymentDeadlineDays
        Me.LayoutControlItem11.Location = New System.Drawing.Point(539, 0)
        Me.LayoutControlItem11.Name = "li14"
        Me.LayoutControlItem11.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 20, 2)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(92, 64)
        Me.LayoutControlItem11.Text = "مهلت پرداخت"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(27, 13)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.rdrgrpPenaltyKind
        Me.LayoutControlItem12.Location = New System.Drawing.Point(193, 0)
        Me.LayoutControlItem12.Name = "li7"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(346, 64)
        Me.LayoutControlItem12.Text = "انتخاب مبنای جریمه"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(77, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'lciPercent
        '
        Me.lciPercent.Control = Me.spnedtPercent
        Me.lciPercent.Location = New System.Drawing.Point(78, 0)
        Me.lciPercent.Name = "lciPercent"
        Me.lciPercent.Size = New System.Drawing.Size(115, 32)
        Me.lciPercent.Text = "درصد"
        Me.lciPercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPercent.TextSize = New System.Drawing.Size(56, 13)
        Me.lciPercent.TextToControlDistance = 5
        '
        'lciAmount
        '
        Me.lciAmount.Control = Me.txtAmount
        Me.lciAmount.Enabled = False
        Me.lciAmount.Location = New System.Drawing.Point(78, 32)
        Me.lciAmount.Name = "lciAmount"
        Me.lciAmount.Size = New System.Drawing.Size(115, 32)
        Me.lciAmount.Text = "مبلغ"
        Me.lciAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciAmount.TextSize = New System.Drawing.Size(52, 13)
        Me.lciAmount.TextToControlDistance = 5
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.chkNopenaltyForEmptyUnits
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 223)
        Me.LayoutControlItem15.Name = "li22"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(631, 29)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.chkValidAmountFromOn
        Me.LayoutControlItem16.Location = New System.Drawing.Point(443, 281)
        Me.LayoutControlItem16.Name = "li10"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(188, 32)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'lciValidAmountFromOn
        '
        Me.lciValidAmountFromOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciValidAmountFromOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciValidAmountFromOn.Control = Me.txtValidAmountFrom
        Me.lciValidAmountFromOn.Location = New System.Drawing.Point(293, 281)
        Me.lciValidAmountFromOn.Name = "lciValidAmountFromOn"
        Me.lciValidAmountFromOn.Size = New System.Drawing.Size(150, 32)
        Me.lciValidAmountFromOn.Text = "برای مبلغ از"
        Me.lciValidAmountFromOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciValidAmountFromOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciValidAmountFromOn.TextSize = New System.Drawing.Size(48, 21)
        Me.lciValidAmountFromOn.TextToControlDistance = 5
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.chkValidAmountToOn
        Me.LayoutControlItem17.Location = New System.Drawing.Point(443, 313)
        Me.LayoutControlItem17.Name = "li21"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(188, 32)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'lciValidAmountToOn
        '
        Me.lciValidAmountToOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciValidAmountToOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciValidAmountToOn.Control = Me.txtValidAmountTo
        Me.lciValidAmountToOn.Location = New System.Drawing.Point(293, 313)
        Me.lciValidAmountToOn.Name = "lciValidAmountToOn"
        Me.lciValidAmountToOn.Size = New System.Drawing.Size(150, 32)
        Me.lciValidAmountToOn.Text = "برای مبلغ از"
        Me.lciValidAmountToOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciValidAmountToOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciValidAmountToOn.TextSize = New System.Drawing.Size(48, 21)
        Me.lciValidAmountToOn.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 281)
        Me.EmptySpaceItem3.Name = "es8"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(293, 32)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 313)
        Me.EmptySpaceItem2.Name = "es7"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(293, 32)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.chkValidDateFromOn
        Me.LayoutControlItem21.Location = New System.Drawing.Point(443, 345)
        Me.LayoutControlItem21.Name = "li23"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(188, 34)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'lciValidDateFromOn
        '
        Me.lciValidDateFromOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciValidDateFromOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciValidDateFromOn.Control = Me.PersianDatePickerValidDateFrom
        Me.lciValidDateFromOn.Location = New System.Drawing.Point(293, 345)
        Me.lciValidDateFromOn.Name = "lciValidDateFromOn"
        Me.lciValidDateFromOn.Size = New System.Drawing.Size(150, 34)
        Me.lciValidDateFromOn.Text = "برای تاریخ شارژ صادر شده از"
        Me.lciValidDateFromOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciValidDateFromOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciValidDateFromOn.TextSize = New System.Drawing.Size(23, 21)
        Me.lciValidDateFromOn.TextToControlDistance = 5
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 345)
        Me.EmptySpaceItem4.Name = "es12"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(293, 34)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.chkValidDateToOn
        Me.LayoutControlItem22.Location = New System.Drawing.Point(443, 379)
        Me.LayoutControlItem22.Name = "li25"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(188, 34)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'lciValidDateToOn
        '
        Me.lciValidDateToOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciValidDateToOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciValidDateToOn.Control = Me.PersianDatePickerValidDateTo
        Me.lciValidDateToOn.Location = New System.Drawing.Point(293, 379)
        Me.lciValidDateToOn.Name = "lciValidDateToOn"
        Me.lciValidDateToOn.Size = New System.Drawing.Size(150, 34)
        Me.lciValidDateToOn.Text = "برای تاریخ شارژ صادر شده از"
        Me.lciValidDateToOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciValidDateToOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciValidDateToOn.TextSize = New System.Drawing.Size(23, 21)
        Me.lciValidDateToOn.TextToControlDistance = 5
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 379)
        Me.EmptySpaceItem5.Name = "es14"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(293, 34)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.rdgrpPenaltyUntil
        Me.LayoutControlItem2.Location = New System.Drawing.Point(398, 93)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 130)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(54, 130)
        Me.LayoutControlItem2.Name = "li2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(233, 130)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciNumberOfOccurrence1
        '
        Me.lciNumberOfOccurrence1.Control = Me.spnedtNumberOfOccurrence
        Me.lciNumberOfOccurrence1.Enabled = False
        Me.lciNumberOfOccurrence1.Location = New System.Drawing.Point(304, 191)
        Me.lciNumberOfOccurrence1.Name = "lciNumberOfOccurrence1"
        Me.lciNumberOfOccurrence1.Size = New System.Drawing.Size(94, 32)
        Me.lciNumberOfOccurrence1.Text = "این جریمه به تعداد"
        Me.lciNumberOfOccurrence1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciNumberOfOccurrence1.TextSize = New System.Drawing.Size(35, 13)
        Me.lciNumberOfOccurrence1.TextToControlDistance = 5
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 93)
        Me.EmptySpaceItem8.Name = "es19"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(398, 98)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciAllDuesNumberOfOccurrence2
        '
        Me.lciAllDuesNumberOfOccurrence2.AllowHotTrack = False
        Me.lciAllDuesNumberOfOccurrence2.Enabled = False
        Me.lciAllDuesNumberOfOccurrence2.Location = New System.Drawing.Point(0, 191)
        Me.lciAllDuesNumberOfOccurrence2.Name = "lciAllDuesNumberOfOccurrence2"
        Me.lciAllDuesNumberOfOccurrence2.Size = New System.Drawing.Size(304, 32)
        Me.lciAllDuesNumberOfOccurrence2.Text = "به ارزش کل معوقه یک بار جریمه محاسبه گردد"
        Me.lciAllDuesNumberOfOccurrence2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciAllDuesNumberOfOccurrence2.TextSize = New System.Drawing.Size(24, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkOnlyForLastDue
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 252)
        Me.LayoutControlItem3.Name = "li1"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(631, 29)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.rdgrppMonthlyOrDaily
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(78, 64)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.chkAfterSpecifiedDeadline
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem19.Name = "li15"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(631, 29)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'lciTotalDuesFromOn
        '
        Me.lciTotalDuesFromOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciTotalDuesFromOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciTotalDuesFromOn.Control = Me.txtTotalDuesFrom
        Me.lciTotalDuesFromOn.Location = New System.Drawing.Point(237, 413)
        Me.lciTotalDuesFromOn.Name = "lciTotalDuesFromOn"
        Me.lciTotalDuesFromOn.Size = New System.Drawing.Size(156, 32)
        Me.lciTotalDuesFromOn.Text = "برای مبلغ از"
        Me.lciTotalDuesFromOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciTotalDuesFromOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciTotalDuesFromOn.TextSize = New System.Drawing.Size(48, 21)
        Me.lciTotalDuesFromOn.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 413)
        Me.EmptySpaceItem1.Name = "es11"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(237, 32)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkTotalDuesFromOn
        Me.LayoutControlItem7.Location = New System.Drawing.Point(393, 413)
        Me.LayoutControlItem7.Name = "li26"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(238, 32)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkTotalDuesToOn
        Me.LayoutControlItem9.Location = New System.Drawing.Point(393, 445)
        Me.LayoutControlItem9.Name = "li28"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(238, 32)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'lciTotalDuesToOn
        '
        Me.lciTotalDuesToOn.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lciTotalDuesToOn.AppearanceItemCaption.Options.UseFont = True
        Me.lciTotalDuesToOn.Control = Me.txtTotalDuesTo
        Me.lciTotalDuesToOn.Location = New System.Drawing.Point(237, 445)
        Me.lciTotalDuesToOn.Name = "lciTotalDuesToOn"
        Me.lciTotalDuesToOn.Size = New System.Drawing.Size(156, 32)
        Me.lciTotalDuesToOn.Text = "برای مبلغ از"
        Me.lciTotalDuesToOn.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciTotalDuesToOn.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciTotalDuesToOn.TextSize = New System.Drawing.Size(48, 21)
        Me.lciTotalDuesToOn.TextToControlDistance = 5
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 445)
        Me.EmptySpaceItem6.Name = "es16"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(237, 32)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.MemoExEditComment
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "li4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(318, 24)
        Me.LayoutControlItem4.Text = "توضیحات"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(29, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtTilte
        Me.LayoutControlItem5.Location = New System.Drawing.Point(318, 0)
        Me.LayoutControlItem5.Name = "li3"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(319, 24)
        Me.LayoutControlItem5.Text = "عنوان"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(26, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(543, 506)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 38)
        Me.btnSaveChanges.TabIndex = 23
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(6, 506)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 38)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "انصراف"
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
        Me.LabelControl1.Text = "اطلاعات ثبت شد"
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.AllowHotTrack = False
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(0, 364)
        Me.SimpleLabelItem2.Name = "li24"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(630, 17)
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(154, 13)
        '
        'mngPenaltyProfileEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(668, 547)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngPenaltyProfileEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پروفایل جریمه"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtTotalDuesTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTotalDuesToOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDuesFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTotalDuesFromOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrppMonthlyOrDaily.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpPenaltyUntil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtNumberOfOccurrence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyForLastDue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValidDateToOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValidDateFromOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidAmountTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValidAmountToOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaymentDeadlineDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPenaltyKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidAmountFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAfterSpecifiedDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValidAmountFromOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNopenaltyForEmptyUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciActive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAllDuesPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciValidAmountFromOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciValidAmountToOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciValidDateFromOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciValidDateToOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNumberOfOccurrence1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAllDuesNumberOfOccurrence2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTotalDuesFromOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTotalDuesToOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tsActive As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkOnlyForLastDue As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTilte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PersianDatePickerValidDateTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerValidDateFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents chkValidDateToOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkValidDateFromOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtValidAmountTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkValidAmountToOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents spnedtPaymentDeadlineDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdrgrpPenaltyKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents spnedtPercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtValidAmountFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAfterSpecifiedDeadline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkValidAmountFromOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNopenaltyForEmptyUnits As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lcgPenalty As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciActive As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgAllDuesPenalty As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciValidAmountFromOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciValidAmountToOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciValidDateFromOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciValidDateToOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem2 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents spnedtNumberOfOccurrence As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciNumberOfOccurrence1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAllDuesNumberOfOccurrence2 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents rdgrpPenaltyUntil As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrppMonthlyOrDaily As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTotalDuesFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTotalDuesFromOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciTotalDuesFromOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTotalDuesTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTotalDuesToOn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTotalDuesToOn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
End Class
