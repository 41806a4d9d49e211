<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngEncouragementProfileEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngEncouragementProfileEdit))
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtMaxAmount = New DevExpress.XtraEditors.TextEdit()
        Me.spnedtMaxPercent = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMaxAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMaxPercent = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOnlyForWithoutDebtPerson = New DevExpress.XtraEditors.CheckEdit()
        Me.txtGoodDeallerAmount = New DevExpress.XtraEditors.TextEdit()
        Me.spnedtGoodDeallerPercent = New DevExpress.XtraEditors.SpinEdit()
        Me.rdrgrpGoodDeallerKind = New DevExpress.XtraEditors.RadioGroup()
        Me.spnedtGoodDeallerToDay = New DevExpress.XtraEditors.SpinEdit()
        Me.tsGoodDeallerOn = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtEnoughCreditAmount = New DevExpress.XtraEditors.TextEdit()
        Me.spnedtEnoughCreditPercent = New DevExpress.XtraEditors.SpinEdit()
        Me.rdrgrpEnoughCreditKind = New DevExpress.XtraEditors.RadioGroup()
        Me.tsEnoughCreditOn = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtPaidToDateAmount = New DevExpress.XtraEditors.TextEdit()
        Me.spnedtPaidToDatePercent = New DevExpress.XtraEditors.SpinEdit()
        Me.rdrgrpPaidToDateKind = New DevExpress.XtraEditors.RadioGroup()
        Me.tsPaidToDateOn = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsPaidOnlineOn = New DevExpress.XtraEditors.ToggleSwitch()
        Me.spnedtPaidToDateDay = New DevExpress.XtraEditors.SpinEdit()
        Me.spnedtGoodDeallerMonths = New DevExpress.XtraEditors.SpinEdit()
        Me.rdrgrpPaidOnlineKind = New DevExpress.XtraEditors.RadioGroup()
        Me.spnedtPaidOnlinePercent = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPaidOnlineAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lcgPenalty = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgPaidOnline = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidOnlinePercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidOnlineAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgPaidToDate = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidToDatePercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidToDateAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem14 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgGoodDealler = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGoodDeallerPercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGoodDeallerAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem3 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lcgEnoughCredit = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEnoughCreditPercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEnoughCreditAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciOnlyForWithoutDebtPerson = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgMaxEncouragement = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMaxPercent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMaxAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem17 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtTilte = New DevExpress.XtraEditors.TextEdit()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.txtMaxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtMaxPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMaxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMaxPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyForWithoutDebtPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGoodDeallerAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtGoodDeallerPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpGoodDeallerKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtGoodDeallerToDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsGoodDeallerOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnoughCreditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtEnoughCreditPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpEnoughCreditKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsEnoughCreditOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaidToDateAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaidToDatePercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPaidToDateKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPaidToDateOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPaidOnlineOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaidToDateDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtGoodDeallerMonths.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPaidOnlineKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaidOnlinePercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaidOnlineAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPaidOnline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidOnlinePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidOnlineAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPaidToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidToDatePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidToDateAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgGoodDealler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGoodDeallerPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGoodDeallerAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgEnoughCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEnoughCreditPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEnoughCreditAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOnlyForWithoutDebtPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgMaxEncouragement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMaxPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMaxAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.txtMaxAmount)
        Me.LayoutControl3.Controls.Add(Me.spnedtMaxPercent)
        Me.LayoutControl3.Controls.Add(Me.chkMaxAmount)
        Me.LayoutControl3.Controls.Add(Me.chkMaxPercent)
        Me.LayoutControl3.Controls.Add(Me.chkOnlyForWithoutDebtPerson)
        Me.LayoutControl3.Controls.Add(Me.txtGoodDeallerAmount)
        Me.LayoutControl3.Controls.Add(Me.spnedtGoodDeallerPercent)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpGoodDeallerKind)
        Me.LayoutControl3.Controls.Add(Me.spnedtGoodDeallerToDay)
        Me.LayoutControl3.Controls.Add(Me.tsGoodDeallerOn)
        Me.LayoutControl3.Controls.Add(Me.txtEnoughCreditAmount)
        Me.LayoutControl3.Controls.Add(Me.spnedtEnoughCreditPercent)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpEnoughCreditKind)
        Me.LayoutControl3.Controls.Add(Me.tsEnoughCreditOn)
        Me.LayoutControl3.Controls.Add(Me.txtPaidToDateAmount)
        Me.LayoutControl3.Controls.Add(Me.spnedtPaidToDatePercent)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpPaidToDateKind)
        Me.LayoutControl3.Controls.Add(Me.tsPaidToDateOn)
        Me.LayoutControl3.Controls.Add(Me.tsPaidOnlineOn)
        Me.LayoutControl3.Controls.Add(Me.spnedtPaidToDateDay)
        Me.LayoutControl3.Controls.Add(Me.spnedtGoodDeallerMonths)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpPaidOnlineKind)
        Me.LayoutControl3.Controls.Add(Me.spnedtPaidOnlinePercent)
        Me.LayoutControl3.Controls.Add(Me.txtPaidOnlineAmount)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(724, 293, 450, 400))
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.lcgPenalty
        Me.LayoutControl3.Size = New System.Drawing.Size(573, 451)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'txtMaxAmount
        '
        Me.txtMaxAmount.EditValue = "0"
        Me.txtMaxAmount.Location = New System.Drawing.Point(350, 611)
        Me.txtMaxAmount.Name = "txtMaxAmount"
        Me.txtMaxAmount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtMaxAmount.Properties.Appearance.Options.UseFont = True
        Me.txtMaxAmount.Properties.Mask.EditMask = "n0"
        Me.txtMaxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMaxAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMaxAmount.Size = New System.Drawing.Size(103, 28)
        Me.txtMaxAmount.StyleController = Me.LayoutControl3
        Me.txtMaxAmount.TabIndex = 100
        '
        'spnedtMaxPercent
        '
        Me.spnedtMaxPercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtMaxPercent.Location = New System.Drawing.Point(403, 579)
        Me.spnedtMaxPercent.Name = "spnedtMaxPercent"
        Me.spnedtMaxPercent.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtMaxPercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtMaxPercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtMaxPercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtMaxPercent.StyleController = Me.LayoutControl3
        Me.spnedtMaxPercent.TabIndex = 100
        '
        'chkMaxAmount
        '
        Me.chkMaxAmount.Location = New System.Drawing.Point(457, 611)
        Me.chkMaxAmount.Name = "chkMaxAmount"
        Me.chkMaxAmount.Properties.Caption = "مبلغ حداکثر"
        Me.chkMaxAmount.Size = New System.Drawing.Size(107, 19)
        Me.chkMaxAmount.StyleController = Me.LayoutControl3
        Me.chkMaxAmount.TabIndex = 102
        '
        'chkMaxPercent
        '
        Me.chkMaxPercent.Location = New System.Drawing.Point(457, 579)
        Me.chkMaxPercent.Name = "chkMaxPercent"
        Me.chkMaxPercent.Properties.Caption = "درصد حداکثر"
        Me.chkMaxPercent.Size = New System.Drawing.Size(107, 19)
        Me.chkMaxPercent.StyleController = Me.LayoutControl3
        Me.chkMaxPercent.TabIndex = 101
        '
        'chkOnlyForWithoutDebtPerson
        '
        Me.chkOnlyForWithoutDebtPerson.Location = New System.Drawing.Point(25, 644)
        Me.chkOnlyForWithoutDebtPerson.Name = "chkOnlyForWithoutDebtPerson"
        Me.chkOnlyForWithoutDebtPerson.Properties.Caption = "این تشویقی فقط برای مشتری های بدون بدهی صورت می گیرد"
        Me.chkOnlyForWithoutDebtPerson.Size = New System.Drawing.Size(540, 19)
        Me.chkOnlyForWithoutDebtPerson.StyleController = Me.LayoutControl3
        Me.chkOnlyForWithoutDebtPerson.TabIndex = 100
        '
        'txtGoodDeallerAmount
        '
        Me.txtGoodDeallerAmount.EditValue = "0"
        Me.txtGoodDeallerAmount.Location = New System.Drawing.Point(115, 516)
        Me.txtGoodDeallerAmount.Name = "txtGoodDeallerAmount"
        Me.txtGoodDeallerAmount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtGoodDeallerAmount.Properties.Appearance.Options.UseFont = True
        Me.txtGoodDeallerAmount.Properties.Mask.EditMask = "n0"
        Me.txtGoodDeallerAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGoodDeallerAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGoodDeallerAmount.Size = New System.Drawing.Size(54, 28)
        Me.txtGoodDeallerAmount.StyleController = Me.LayoutControl3
        Me.txtGoodDeallerAmount.TabIndex = 99
        '
        'spnedtGoodDeallerPercent
        '
        Me.spnedtGoodDeallerPercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtGoodDeallerPercent.Location = New System.Drawing.Point(115, 484)
        Me.spnedtGoodDeallerPercent.Name = "spnedtGoodDeallerPercent"
        Me.spnedtGoodDeallerPercent.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtGoodDeallerPercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtGoodDeallerPercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtGoodDeallerPercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtGoodDeallerPercent.StyleController = Me.LayoutControl3
        Me.spnedtGoodDeallerPercent.TabIndex = 99
        '
        'rdrgrpGoodDeallerKind
        '
        Me.rdrgrpGoodDeallerKind.Location = New System.Drawing.Point(230, 484)
        Me.rdrgrpGoodDeallerKind.Name = "rdrgrpGoodDeallerKind"
        Me.rdrgrpGoodDeallerKind.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.rdrgrpGoodDeallerKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpGoodDeallerKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "درصد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبلغ")})
        Me.rdrgrpGoodDeallerKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrgrpGoodDeallerKind.Size = New System.Drawing.Size(288, 60)
        Me.rdrgrpGoodDeallerKind.StyleController = Me.LayoutControl3
        Me.rdrgrpGoodDeallerKind.TabIndex = 99
        '
        'spnedtGoodDeallerToDay
        '
        Me.spnedtGoodDeallerToDay.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtGoodDeallerToDay.Location = New System.Drawing.Point(193, 452)
        Me.spnedtGoodDeallerToDay.Name = "spnedtGoodDeallerToDay"
        Me.spnedtGoodDeallerToDay.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtGoodDeallerToDay.Properties.Appearance.Options.UseFont = True
        Me.spnedtGoodDeallerToDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtGoodDeallerToDay.Size = New System.Drawing.Size(50, 28)
        Me.spnedtGoodDeallerToDay.StyleController = Me.LayoutControl3
        Me.spnedtGoodDeallerToDay.TabIndex = 98
        '
        'tsGoodDeallerOn
        '
        Me.tsGoodDeallerOn.Location = New System.Drawing.Point(102, 406)
        Me.tsGoodDeallerOn.Name = "tsGoodDeallerOn"
        Me.tsGoodDeallerOn.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.tsGoodDeallerOn.Properties.Appearance.Options.UseFont = True
        Me.tsGoodDeallerOn.Properties.OffText = "خیر"
        Me.tsGoodDeallerOn.Properties.OnText = "بلی"
        Me.tsGoodDeallerOn.Size = New System.Drawing.Size(234, 30)
        Me.tsGoodDeallerOn.StyleController = Me.LayoutControl3
        Me.tsGoodDeallerOn.TabIndex = 99
        '
        'txtEnoughCreditAmount
        '
        Me.txtEnoughCreditAmount.EditValue = "0"
        Me.txtEnoughCreditAmount.Location = New System.Drawing.Point(115, 362)
        Me.txtEnoughCreditAmount.Name = "txtEnoughCreditAmount"
        Me.txtEnoughCreditAmount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtEnoughCreditAmount.Properties.Appearance.Options.UseFont = True
        Me.txtEnoughCreditAmount.Properties.Mask.EditMask = "n0"
        Me.txtEnoughCreditAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEnoughCreditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtEnoughCreditAmount.Size = New System.Drawing.Size(54, 28)
        Me.txtEnoughCreditAmount.StyleController = Me.LayoutControl3
        Me.txtEnoughCreditAmount.TabIndex = 98
        '
        'spnedtEnoughCreditPercent
        '
        Me.spnedtEnoughCreditPercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtEnoughCreditPercent.Location = New System.Drawing.Point(115, 330)
        Me.spnedtEnoughCreditPercent.Name = "spnedtEnoughCreditPercent"
        Me.spnedtEnoughCreditPercent.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtEnoughCreditPercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtEnoughCreditPercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtEnoughCreditPercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtEnoughCreditPercent.StyleController = Me.LayoutControl3
        Me.spnedtEnoughCreditPercent.TabIndex = 98
        '
        'rdrgrpEnoughCreditKind
        '
        Me.rdrgrpEnoughCreditKind.Location = New System.Drawing.Point(230, 330)
        Me.rdrgrpEnoughCreditKind.Name = "rdrgrpEnoughCreditKind"
        Me.rdrgrpEnoughCreditKind.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.rdrgrpEnoughCreditKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpEnoughCreditKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "درصد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبلغ")})
        Me.rdrgrpEnoughCreditKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrgrpEnoughCreditKind.Size = New System.Drawing.Size(288, 60)
        Me.rdrgrpEnoughCreditKind.StyleController = Me.LayoutControl3
        Me.rdrgrpEnoughCreditKind.TabIndex = 98
        '
        'tsEnoughCreditOn
        '
        Me.tsEnoughCreditOn.Location = New System.Drawing.Point(102, 284)
        Me.tsEnoughCreditOn.Name = "tsEnoughCreditOn"
        Me.tsEnoughCreditOn.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.tsEnoughCreditOn.Properties.Appearance.Options.UseFont = True
        Me.tsEnoughCreditOn.Properties.OffText = "خیر"
        Me.tsEnoughCreditOn.Properties.OnText = "بلی"
        Me.tsEnoughCreditOn.Size = New System.Drawing.Size(234, 30)
        Me.tsEnoughCreditOn.StyleController = Me.LayoutControl3
        Me.tsEnoughCreditOn.TabIndex = 98
        '
        'txtPaidToDateAmount
        '
        Me.txtPaidToDateAmount.EditValue = "0"
        Me.txtPaidToDateAmount.Location = New System.Drawing.Point(115, 240)
        Me.txtPaidToDateAmount.Name = "txtPaidToDateAmount"
        Me.txtPaidToDateAmount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPaidToDateAmount.Properties.Appearance.Options.UseFont = True
        Me.txtPaidToDateAmount.Properties.Mask.EditMask = "n0"
        Me.txtPaidToDateAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPaidToDateAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPaidToDateAmount.Size = New System.Drawing.Size(54, 28)
        Me.txtPaidToDateAmount.StyleController = Me.LayoutControl3
        Me.txtPaidToDateAmount.TabIndex = 36
        '
        'spnedtPaidToDatePercent
        '
        Me.spnedtPaidToDatePercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtPaidToDatePercent.Location = New System.Drawing.Point(115, 208)
        Me.spnedtPaidToDatePercent.Name = "spnedtPaidToDatePercent"
        Me.spnedtPaidToDatePercent.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtPaidToDatePercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtPaidToDatePercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtPaidToDatePercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtPaidToDatePercent.StyleController = Me.LayoutControl3
        Me.spnedtPaidToDatePercent.TabIndex = 35
        '
        'rdrgrpPaidToDateKind
        '
        Me.rdrgrpPaidToDateKind.Location = New System.Drawing.Point(230, 208)
        Me.rdrgrpPaidToDateKind.Name = "rdrgrpPaidToDateKind"
        Me.rdrgrpPaidToDateKind.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.rdrgrpPaidToDateKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPaidToDateKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "درصد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبلغ")})
        Me.rdrgrpPaidToDateKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrgrpPaidToDateKind.Size = New System.Drawing.Size(288, 60)
        Me.rdrgrpPaidToDateKind.StyleController = Me.LayoutControl3
        Me.rdrgrpPaidToDateKind.TabIndex = 34
        '
        'tsPaidToDateOn
        '
        Me.tsPaidToDateOn.Location = New System.Drawing.Point(102, 130)
        Me.tsPaidToDateOn.Name = "tsPaidToDateOn"
        Me.tsPaidToDateOn.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.tsPaidToDateOn.Properties.Appearance.Options.UseFont = True
        Me.tsPaidToDateOn.Properties.OffText = "خیر"
        Me.tsPaidToDateOn.Properties.OnText = "بلی"
        Me.tsPaidToDateOn.Size = New System.Drawing.Size(234, 30)
        Me.tsPaidToDateOn.StyleController = Me.LayoutControl3
        Me.tsPaidToDateOn.TabIndex = 25
        '
        'tsPaidOnlineOn
        '
        Me.tsPaidOnlineOn.Location = New System.Drawing.Point(102, 8)
        Me.tsPaidOnlineOn.Name = "tsPaidOnlineOn"
        Me.tsPaidOnlineOn.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.tsPaidOnlineOn.Properties.Appearance.Options.UseFont = True
        Me.tsPaidOnlineOn.Properties.OffText = "خیر"
        Me.tsPaidOnlineOn.Properties.OnText = "بلی"
        Me.tsPaidOnlineOn.Size = New System.Drawing.Size(234, 30)
        Me.tsPaidOnlineOn.StyleController = Me.LayoutControl3
        Me.tsPaidOnlineOn.TabIndex = 38
        '
        'spnedtPaidToDateDay
        '
        Me.spnedtPaidToDateDay.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtPaidToDateDay.Location = New System.Drawing.Point(389, 176)
        Me.spnedtPaidToDateDay.Name = "spnedtPaidToDateDay"
        Me.spnedtPaidToDateDay.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtPaidToDateDay.Properties.Appearance.Options.UseFont = True
        Me.spnedtPaidToDateDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtPaidToDateDay.Properties.IsFloatValue = False
        Me.spnedtPaidToDateDay.Properties.Mask.EditMask = "N00"
        Me.spnedtPaidToDateDay.Size = New System.Drawing.Size(50, 28)
        Me.spnedtPaidToDateDay.StyleController = Me.LayoutControl3
        Me.spnedtPaidToDateDay.TabIndex = 2
        '
        'spnedtGoodDeallerMonths
        '
        Me.spnedtGoodDeallerMonths.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtGoodDeallerMonths.Location = New System.Drawing.Point(398, 452)
        Me.spnedtGoodDeallerMonths.Name = "spnedtGoodDeallerMonths"
        Me.spnedtGoodDeallerMonths.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtGoodDeallerMonths.Properties.Appearance.Options.UseFont = True
        Me.spnedtGoodDeallerMonths.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtGoodDeallerMonths.Properties.IsFloatValue = False
        Me.spnedtGoodDeallerMonths.Properties.Mask.EditMask = "N00"
        Me.spnedtGoodDeallerMonths.Size = New System.Drawing.Size(50, 28)
        Me.spnedtGoodDeallerMonths.StyleController = Me.LayoutControl3
        Me.spnedtGoodDeallerMonths.TabIndex = 2
        '
        'rdrgrpPaidOnlineKind
        '
        Me.rdrgrpPaidOnlineKind.Location = New System.Drawing.Point(231, 54)
        Me.rdrgrpPaidOnlineKind.Name = "rdrgrpPaidOnlineKind"
        Me.rdrgrpPaidOnlineKind.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.rdrgrpPaidOnlineKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPaidOnlineKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "درصد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبلغ")})
        Me.rdrgrpPaidOnlineKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdrgrpPaidOnlineKind.Size = New System.Drawing.Size(287, 60)
        Me.rdrgrpPaidOnlineKind.StyleController = Me.LayoutControl3
        Me.rdrgrpPaidOnlineKind.TabIndex = 39
        '
        'spnedtPaidOnlinePercent
        '
        Me.spnedtPaidOnlinePercent.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtPaidOnlinePercent.Location = New System.Drawing.Point(116, 54)
        Me.spnedtPaidOnlinePercent.Name = "spnedtPaidOnlinePercent"
        Me.spnedtPaidOnlinePercent.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.spnedtPaidOnlinePercent.Properties.Appearance.Options.UseFont = True
        Me.spnedtPaidOnlinePercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtPaidOnlinePercent.Size = New System.Drawing.Size(50, 28)
        Me.spnedtPaidOnlinePercent.StyleController = Me.LayoutControl3
        Me.spnedtPaidOnlinePercent.TabIndex = 40
        '
        'txtPaidOnlineAmount
        '
        Me.txtPaidOnlineAmount.EditValue = "0"
        Me.txtPaidOnlineAmount.Location = New System.Drawing.Point(116, 86)
        Me.txtPaidOnlineAmount.Name = "txtPaidOnlineAmount"
        Me.txtPaidOnlineAmount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPaidOnlineAmount.Properties.Appearance.Options.UseFont = True
        Me.txtPaidOnlineAmount.Properties.Mask.EditMask = "n0"
        Me.txtPaidOnlineAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPaidOnlineAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPaidOnlineAmount.Size = New System.Drawing.Size(54, 28)
        Me.txtPaidOnlineAmount.StyleController = Me.LayoutControl3
        Me.txtPaidOnlineAmount.TabIndex = 41
        '
        'lcgPenalty
        '
        Me.lcgPenalty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.lcgPaidOnline, Me.LayoutControlItem3, Me.lcgPaidToDate, Me.LayoutControlItem2, Me.lcgGoodDealler, Me.lcgEnoughCredit, Me.LayoutControlItem14, Me.EmptySpaceItem10, Me.EmptySpaceItem11, Me.EmptySpaceItem12, Me.EmptySpaceItem13, Me.lciOnlyForWithoutDebtPerson, Me.lcgMaxEncouragement, Me.EmptySpaceItem7})
        Me.lcgPenalty.Location = New System.Drawing.Point(17, 0)
        Me.lcgPenalty.Name = "Root"
        Me.lcgPenalty.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.lcgPenalty.Size = New System.Drawing.Size(556, 681)
        Me.lcgPenalty.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.tsPaidOnlineOn
        Me.LayoutControlItem10.Location = New System.Drawing.Point(77, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(467, 34)
        Me.LayoutControlItem10.Text = "جریمه اینترنتی روزانه"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(226, 13)
        '
        'lcgPaidOnline
        '
        Me.lcgPaidOnline.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.lciPaidOnlinePercent, Me.lciPaidOnlineAmount, Me.EmptySpaceItem4, Me.EmptySpaceItem5})
        Me.lcgPaidOnline.Location = New System.Drawing.Point(0, 34)
        Me.lcgPaidOnline.Name = "lcgPaidOnline"
        Me.lcgPaidOnline.Size = New System.Drawing.Size(544, 88)
        Me.lcgPaidOnline.TextVisible = False
        Me.lcgPaidOnline.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.rdrgrpPaidOnlineKind
        Me.LayoutControlItem12.Location = New System.Drawing.Point(194, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(326, 64)
        Me.LayoutControlItem12.Text = "نوع"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(30, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'lciPaidOnlinePercent
        '
        Me.lciPaidOnlinePercent.Control = Me.spnedtPaidOnlinePercent
        Me.lciPaidOnlinePercent.Location = New System.Drawing.Point(79, 0)
        Me.lciPaidOnlinePercent.Name = "lciPaidOnlinePercent"
        Me.lciPaidOnlinePercent.Size = New System.Drawing.Size(115, 32)
        Me.lciPaidOnlinePercent.Text = "درصد :"
        Me.lciPaidOnlinePercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPaidOnlinePercent.TextSize = New System.Drawing.Size(56, 13)
        Me.lciPaidOnlinePercent.TextToControlDistance = 5
        '
        'lciPaidOnlineAmount
        '
        Me.lciPaidOnlineAmount.Control = Me.txtPaidOnlineAmount
        Me.lciPaidOnlineAmount.Enabled = False
        Me.lciPaidOnlineAmount.Location = New System.Drawing.Point(79, 32)
        Me.lciPaidOnlineAmount.Name = "lciPaidOnlineAmount"
        Me.lciPaidOnlineAmount.Size = New System.Drawing.Size(115, 32)
        Me.lciPaidOnlineAmount.Text = "مبلغ :"
        Me.lciPaidOnlineAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPaidOnlineAmount.TextSize = New System.Drawing.Size(52, 13)
        Me.lciPaidOnlineAmount.TextToControlDistance = 5
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(79, 32)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 32)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(79, 32)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsPaidToDateOn
        Me.LayoutControlItem3.Location = New System.Drawing.Point(77, 122)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(467, 34)
        Me.LayoutControlItem3.Text = "مشتریان بدهکار"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(226, 13)
        '
        'lcgPaidToDate
        '
        Me.lcgPaidToDate.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.SimpleLabelItem1, Me.LayoutControlItem6, Me.lciPaidToDatePercent, Me.lciPaidToDateAmount, Me.EmptySpaceItem1, Me.EmptySpaceItem6, Me.EmptySpaceItem14})
        Me.lcgPaidToDate.Location = New System.Drawing.Point(0, 156)
        Me.lcgPaidToDate.Name = "lcgPaidToDate"
        Me.lcgPaidToDate.Size = New System.Drawing.Size(544, 120)
        Me.lcgPaidToDate.TextVisible = False
        Me.lcgPaidToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.spnedtPaidToDateDay
        Me.LayoutControlItem4.Location = New System.Drawing.Point(352, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(168, 32)
        Me.LayoutControlItem4.Text = "روز محاسبه جریمه :"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(109, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(254, 0)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(98, 32)
        Me.SimpleLabelItem1.Text = "محاسبه جریمه بر مبنای"
        Me.SimpleLabelItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.rdrgrpPaidToDateKind
        Me.LayoutControlItem6.Location = New System.Drawing.Point(193, 32)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(327, 64)
        Me.LayoutControlItem6.Text = "نوع"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(30, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'lciPaidToDatePercent
        '
        Me.lciPaidToDatePercent.Control = Me.spnedtPaidToDatePercent
        Me.lciPaidToDatePercent.Location = New System.Drawing.Point(78, 32)
        Me.lciPaidToDatePercent.Name = "lciPaidToDatePercent"
        Me.lciPaidToDatePercent.Size = New System.Drawing.Size(115, 32)
        Me.lciPaidToDatePercent.Text = "درصد :"
        Me.lciPaidToDatePercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPaidToDatePercent.TextSize = New System.Drawing.Size(56, 13)
        Me.lciPaidToDatePercent.TextToControlDistance = 5
        '
        'lciPaidToDateAmount
        '
        Me.lciPaidToDateAmount.Control = Me.txtPaidToDateAmount
        Me.lciPaidToDateAmount.Enabled = False
        Me.lciPaidToDateAmount.Location = New System.Drawing.Point(78, 64)
        Me.lciPaidToDateAmount.Name = "lciPaidToDateAmount"
        Me.lciPaidToDateAmount.Size = New System.Drawing.Size(115, 32)
        Me.lciPaidToDateAmount.Text = "مبلغ :"
        Me.lciPaidToDateAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPaidToDateAmount.TextSize = New System.Drawing.Size(52, 13)
        Me.lciPaidToDateAmount.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 32)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 64)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem14
        '
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(254, 32)
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsEnoughCreditOn
        Me.LayoutControlItem2.Location = New System.Drawing.Point(77, 276)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(467, 34)
        Me.LayoutControlItem2.Text = "اعتبار کافی"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(226, 13)
        '
        'lcgGoodDealler
        '
        Me.lcgGoodDealler.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.lciGoodDeallerPercent, Me.lciGoodDeallerAmount, Me.EmptySpaceItem8, Me.EmptySpaceItem9, Me.EmptySpaceItem15, Me.SimpleLabelItem3})
        Me.lcgGoodDealler.Location = New System.Drawing.Point(0, 432)
        Me.lcgGoodDealler.Name = "lcgGoodDealler"
        Me.lcgGoodDealler.Size = New System.Drawing.Size(544, 120)
        Me.lcgGoodDealler.TextVisible = False
        Me.lcgGoodDealler.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.spnedtGoodDeallerMonths
        Me.LayoutControlItem11.Location = New System.Drawing.Point(361, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(159, 32)
        Me.LayoutControlItem11.Text = "بازه زمانی (ماه) :"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(100, 13)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.spnedtGoodDeallerToDay
        Me.LayoutControlItem15.Location = New System.Drawing.Point(156, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(205, 32)
        Me.LayoutControlItem15.Text = "درصد تشویقی در روز محاسبه از پذیرفتگان قدیمی :"
        Me.LayoutControlItem15.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(146, 13)
        Me.LayoutControlItem15.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.rdrgrpGoodDeallerKind
        Me.LayoutControlItem16.Location = New System.Drawing.Point(193, 32)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(327, 64)
        Me.LayoutControlItem16.Text = "نوع"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(30, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'lciGoodDeallerPercent
        '
        Me.lciGoodDeallerPercent.Control = Me.spnedtGoodDeallerPercent
        Me.lciGoodDeallerPercent.Location = New System.Drawing.Point(78, 32)
        Me.lciGoodDeallerPercent.Name = "lciGoodDeallerPercent"
        Me.lciGoodDeallerPercent.Size = New System.Drawing.Size(115, 32)
        Me.lciGoodDeallerPercent.Text = "درصد :"
        Me.lciGoodDeallerPercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGoodDeallerPercent.TextSize = New System.Drawing.Size(56, 13)
        Me.lciGoodDeallerPercent.TextToControlDistance = 5
        '
        'lciGoodDeallerAmount
        '
        Me.lciGoodDeallerAmount.Control = Me.txtGoodDeallerAmount
        Me.lciGoodDeallerAmount.Enabled = False
        Me.lciGoodDeallerAmount.Location = New System.Drawing.Point(78, 64)
        Me.lciGoodDeallerAmount.Name = "lciGoodDeallerAmount"
        Me.lciGoodDeallerAmount.Size = New System.Drawing.Size(115, 32)
        Me.lciGoodDeallerAmount.Text = "مبلغ :"
        Me.lciGoodDeallerAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGoodDeallerAmount.TextSize = New System.Drawing.Size(52, 13)
        Me.lciGoodDeallerAmount.TextToControlDistance = 5
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 32)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 64)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(58, 32)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem3
        '
        Me.SimpleLabelItem3.AllowHotTrack = False
        Me.SimpleLabelItem3.Location = New System.Drawing.Point(58, 0)
        Me.SimpleLabelItem3.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem3.Size = New System.Drawing.Size(98, 32)
        Me.SimpleLabelItem3.Text = "محاسبه جریمه بر مبنای"
        Me.SimpleLabelItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem3.TextSize = New System.Drawing.Size(94, 13)
        '
        'lcgEnoughCredit
        '
        Me.lcgEnoughCredit.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.lciEnoughCreditPercent, Me.lciEnoughCreditAmount, Me.EmptySpaceItem2, Me.EmptySpaceItem3})
        Me.lcgEnoughCredit.Location = New System.Drawing.Point(0, 310)
        Me.lcgEnoughCredit.Name = "lcgEnoughCredit"
        Me.lcgEnoughCredit.Size = New System.Drawing.Size(544, 88)
        Me.lcgEnoughCredit.TextVisible = False
        Me.lcgEnoughCredit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.rdrgrpEnoughCreditKind
        Me.LayoutControlItem7.Location = New System.Drawing.Point(193, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(327, 64)
        Me.LayoutControlItem7.Text = "نوع"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(30, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'lciEnoughCreditPercent
        '
        Me.lciEnoughCreditPercent.Control = Me.spnedtEnoughCreditPercent
        Me.lciEnoughCreditPercent.Location = New System.Drawing.Point(78, 0)
        Me.lciEnoughCreditPercent.Name = "lciEnoughCreditPercent"
        Me.lciEnoughCreditPercent.Size = New System.Drawing.Size(115, 32)
        Me.lciEnoughCreditPercent.Text = "درصد :"
        Me.lciEnoughCreditPercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciEnoughCreditPercent.TextSize = New System.Drawing.Size(56, 13)
        Me.lciEnoughCreditPercent.TextToControlDistance = 5
        '
        'lciEnoughCreditAmount
        '
        Me.lciEnoughCreditAmount.Control = Me.txtEnoughCreditAmount
        Me.lciEnoughCreditAmount.Enabled = False
        Me.lciEnoughCreditAmount.Location = New System.Drawing.Point(78, 32)
        Me.lciEnoughCreditAmount.Name = "lciEnoughCreditAmount"
        Me.lciEnoughCreditAmount.Size = New System.Drawing.Size(115, 32)
        Me.lciEnoughCreditAmount.Text = "مبلغ :"
        Me.lciEnoughCreditAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciEnoughCreditAmount.TextSize = New System.Drawing.Size(52, 13)
        Me.lciEnoughCreditAmount.TextToControlDistance = 5
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 32)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(78, 32)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsGoodDeallerOn
        Me.LayoutControlItem14.Location = New System.Drawing.Point(77, 398)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(467, 34)
        Me.LayoutControlItem14.Text = "مشتریان پذیرفته شده در پنج سال گذشته"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(226, 13)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(77, 34)
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 122)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(77, 34)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 276)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(77, 34)
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(0, 398)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(77, 34)
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciOnlyForWithoutDebtPerson
        '
        Me.lciOnlyForWithoutDebtPerson.Control = Me.chkOnlyForWithoutDebtPerson
        Me.lciOnlyForWithoutDebtPerson.Location = New System.Drawing.Point(0, 636)
        Me.lciOnlyForWithoutDebtPerson.Name = "lciOnlyForWithoutDebtPerson"
        Me.lciOnlyForWithoutDebtPerson.Size = New System.Drawing.Size(544, 23)
        Me.lciOnlyForWithoutDebtPerson.TextSize = New System.Drawing.Size(0, 0)
        Me.lciOnlyForWithoutDebtPerson.TextVisible = False
        '
        'lcgMaxEncouragement
        '
        Me.lcgMaxEncouragement.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.lciMaxPercent, Me.EmptySpaceItem16, Me.EmptySpaceItem17, Me.LayoutControlItem13, Me.lciMaxAmount})
        Me.lcgMaxEncouragement.Location = New System.Drawing.Point(0, 552)
        Me.lcgMaxEncouragement.Name = "lcgMaxEncouragement"
        Me.lcgMaxEncouragement.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgMaxEncouragement.Size = New System.Drawing.Size(544, 84)
        Me.lcgMaxEncouragement.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgMaxEncouragement.Text = "حداکثر جریمه"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkMaxPercent
        Me.LayoutControlItem9.Location = New System.Drawing.Point(431, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(111, 32)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.chkMaxAmount
        Me.LayoutControlItem13.Location = New System.Drawing.Point(431, 32)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(111, 32)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'lciMaxPercent
        '
        Me.lciMaxPercent.Control = Me.spnedtMaxPercent
        Me.lciMaxPercent.Enabled = False
        Me.lciMaxPercent.Location = New System.Drawing.Point(289, 0)
        Me.lciMaxPercent.Name = "lciMaxPercent"
        Me.lciMaxPercent.Size = New System.Drawing.Size(142, 32)
        Me.lciMaxPercent.Text = "مقدار حداکثر جریمه :"
        Me.lciMaxPercent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciMaxPercent.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMaxPercent.TextSize = New System.Drawing.Size(83, 13)
        Me.lciMaxPercent.TextToControlDistance = 5
        '
        'lciMaxAmount
        '
        Me.lciMaxAmount.Control = Me.txtMaxAmount
        Me.lciMaxAmount.Enabled = False
        Me.lciMaxAmount.Location = New System.Drawing.Point(243, 32)
        Me.lciMaxAmount.Name = "lciMaxAmount"
        Me.lciMaxAmount.Size = New System.Drawing.Size(188, 32)
        Me.lciMaxAmount.Text = "مقدار حداکثر جریمه :"
        Me.lciMaxAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciMaxAmount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMaxAmount.TextSize = New System.Drawing.Size(76, 13)
        Me.lciMaxAmount.TextToControlDistance = 5
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(0, 32)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(243, 32)
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem17
        '
        Me.EmptySpaceItem17.AllowHotTrack = False
        Me.EmptySpaceItem17.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem17.Name = "EmptySpaceItem17"
        Me.EmptySpaceItem17.Size = New System.Drawing.Size(289, 32)
        Me.EmptySpaceItem17.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 659)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(544, 10)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtTilte)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(580, 44)
        Me.LayoutControl2.TabIndex = 96
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtTilte
        '
        Me.txtTilte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTilte.EditValue = ""
        Me.txtTilte.Location = New System.Drawing.Point(292, 8)
        Me.txtTilte.Name = "txtTilte"
        Me.txtTilte.Size = New System.Drawing.Size(248, 20)
        Me.txtTilte.StyleController = Me.LayoutControl2
        Me.txtTilte.TabIndex = 96
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "این مقدار را حتما باید وارد کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.txtTilte, ConditionValidationRule1)
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(8, 8)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(248, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl2
        Me.MemoExEditComment.TabIndex = 99
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem8})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(580, 44)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtTilte
        Me.LayoutControlItem5.Location = New System.Drawing.Point(284, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(284, 32)
        Me.LayoutControlItem5.Text = "عنوان :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(29, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MemoExEditComment
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(284, 32)
        Me.LayoutControlItem8.Text = "توضیحات :"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(29, 13)
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.LayoutControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 42)
        Me.XtraScrollableControl1.MinimumSize = New System.Drawing.Size(500, 400)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(573, 451)
        Me.XtraScrollableControl1.TabIndex = 97
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(447, 503)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 38)
        Me.btnSaveChanges.TabIndex = 23
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(23, 503)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 38)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "انصراف"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(143, 499)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(154, 45)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(154, 45)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "با موفقیت انجام شد"
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.AllowHotTrack = False
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(0, 364)
        Me.SimpleLabelItem2.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(630, 17)
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(154, 13)
        '
        'mngEncouragementProfileEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(580, 547)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngEncouragementProfileEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مشخصات پروفایل تشویقی"
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.txtMaxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtMaxPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMaxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMaxPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyForWithoutDebtPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGoodDeallerAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtGoodDeallerPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpGoodDeallerKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtGoodDeallerToDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsGoodDeallerOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnoughCreditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtEnoughCreditPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpEnoughCreditKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsEnoughCreditOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaidToDateAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaidToDatePercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPaidToDateKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPaidToDateOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPaidOnlineOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaidToDateDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtGoodDeallerMonths.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPaidOnlineKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaidOnlinePercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaidOnlineAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPaidOnline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidOnlinePercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidOnlineAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPaidToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidToDatePercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidToDateAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgGoodDealler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGoodDeallerPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGoodDeallerAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgEnoughCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEnoughCreditPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEnoughCreditAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOnlyForWithoutDebtPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgMaxEncouragement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMaxPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMaxAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtTilte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tsPaidToDateOn As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents spnedtPaidToDateDay As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdrgrpPaidToDateKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents spnedtPaidToDatePercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPaidToDateAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tsPaidOnlineOn As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTilte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents spnedtGoodDeallerMonths As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdrgrpPaidOnlineKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents spnedtPaidOnlinePercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPaidOnlineAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lcgPenalty As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgPaidOnline As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidOnlinePercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidOnlineAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgPaidToDate As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents SimpleLabelItem2 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidToDatePercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidToDateAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents tsEnoughCreditOn As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgGoodDealler As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtEnoughCreditAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnedtEnoughCreditPercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdrgrpEnoughCreditKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lcgEnoughCredit As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciEnoughCreditPercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciEnoughCreditAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsGoodDeallerOn As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnedtGoodDeallerToDay As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtGoodDeallerAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnedtGoodDeallerPercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdrgrpGoodDeallerKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciGoodDeallerPercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciGoodDeallerAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem3 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents chkOnlyForWithoutDebtPerson As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciOnlyForWithoutDebtPerson As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtMaxAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnedtMaxPercent As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkMaxAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMaxPercent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lcgMaxEncouragement As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMaxPercent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMaxAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
End Class
