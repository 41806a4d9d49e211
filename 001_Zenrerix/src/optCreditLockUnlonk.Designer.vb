<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optCreditLockUnlonk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optCreditLockUnlonk))
        Dim TreeListFormatRule1 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim TreeListFormatRule2 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim TreeListFormatRule3 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.trlscolLockAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolUnlockedDate = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCalcEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLockedBefore = New DevExpress.XtraEditors.TextEdit()
        Me.txtOldCredit = New DevExpress.XtraEditors.TextEdit()
        Me.trlsUnlockedCredits = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolUnlockedId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolUnlockedType = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolUnlockedGroup = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxGroup3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolUnlockedUnit = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolUnlockedAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolUnlockedLockDate = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolUnlockedReason = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.PersonUnitSelector1 = New Zenrerix.PersonUnitSelector()
        Me.cmbLockType = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.CalcEditCustomValue = New DevExpress.XtraEditors.CalcEdit()
        Me.chkCustom = New DevExpress.XtraEditors.CheckEdit()
        Me.btnLock = New DevExpress.XtraEditors.SimpleButton()
        Me.trlsCredits2Lock = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolCreditLockType = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxDueType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolGroup = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolUnitName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolUnitId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolLockingAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolLockedAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolToLock = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.txtNewCredit = New DevExpress.XtraEditors.TextEdit()
        Me.grdLockedCredis = New DevExpress.XtraGrid.GridControl()
        Me.grdviewLockedCredits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLockType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLockDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintList = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEditUnlockReason = New DevExpress.XtraEditors.MemoEdit()
        Me.btnUnlock = New DevExpress.XtraEditors.SimpleButton()
        Me.trlsLockCredits2Unlock = New DevExpress.XtraTreeList.TreeList()
        Me.trlsLockedId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsLockedType = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsLockedGroup = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxGroup2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlsLockedUnit = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsLockedAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCustomCheckbox = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgCustom = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciLockType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCustomAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgUnlock = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtLockedBefore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsUnlockedCredits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLockType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCustomValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsCredits2Lock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLockedCredis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewLockedCredits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditUnlockReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsLockCredits2Unlock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCustomCheckbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLockType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCustomAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgUnlock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'trlscolLockAmount
        '
        Me.trlscolLockAmount.AppearanceCell.Options.UseTextOptions = True
        Me.trlscolLockAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.trlscolLockAmount.Caption = "مقدار دست نخورده"
        Me.trlscolLockAmount.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.trlscolLockAmount.FieldName = "مقدار دست نخورده"
        Me.trlscolLockAmount.Format.FormatString = "n0"
        Me.trlscolLockAmount.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolLockAmount.Name = "trlscolLockAmount"
        Me.trlscolLockAmount.OptionsColumn.AllowMove = False
        Me.trlscolLockAmount.RowFooterSummary = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolLockAmount.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolLockAmount.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolLockAmount.Visible = True
        Me.trlscolLockAmount.VisibleIndex = 5
        Me.trlscolLockAmount.Width = 115
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شهریه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کمک شهریه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه تعمیرات", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض خودرو", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBox1.Name = "DueTypeEdit"
        '
        'trlscolUnlockedDate
        '
        Me.trlscolUnlockedDate.Caption = "تاریخ آزادسازی"
        Me.trlscolUnlockedDate.FieldName = "تاریخ آزادسازی"
        Me.trlscolUnlockedDate.Name = "trlscolUnlockedDate"
        Me.trlscolUnlockedDate.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedDate.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedDate.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedDate.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedDate.RowFooterSummary = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolUnlockedDate.Visible = True
        Me.trlscolUnlockedDate.VisibleIndex = 5
        Me.trlscolUnlockedDate.Width = 115
        '
        'RepositoryItemCalcEdit3
        '
        Me.RepositoryItemCalcEdit3.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit3.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit3.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit3.AutoHeight = False
        Me.RepositoryItemCalcEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit3.Mask.EditMask = "n0"
        Me.RepositoryItemCalcEdit3.Name = "RepositoryItemCalcEdit3"
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit2.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit2.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "n0"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.txtLockedBefore)
        Me.LayoutControl1.Controls.Add(Me.txtOldCredit)
        Me.LayoutControl1.Controls.Add(Me.PersonUnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbLockType)
        Me.LayoutControl1.Controls.Add(Me.CalcEditCustomValue)
        Me.LayoutControl1.Controls.Add(Me.chkCustom)
        Me.LayoutControl1.Controls.Add(Me.btnLock)
        Me.LayoutControl1.Controls.Add(Me.trlsCredits2Lock)
        Me.LayoutControl1.Controls.Add(Me.txtNewCredit)
        Me.LayoutControl1.Controls.Add(Me.trlsUnlockedCredits)
        Me.LayoutControl1.Controls.Add(Me.grdLockedCredis)
        Me.LayoutControl1.Controls.Add(Me.btnPrintList)
        Me.LayoutControl1.Controls.Add(Me.MemoEditUnlockReason)
        Me.LayoutControl1.Controls.Add(Me.btnUnlock)
        Me.LayoutControl1.Controls.Add(Me.trlsLockCredits2Unlock)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(745, 325, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(855, 569)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 12)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = True
        Me.PersonSelector1.ShowUnitCodeColumn = True
        Me.PersonSelector1.Size = New System.Drawing.Size(715, 28)
        Me.PersonSelector1.TabIndex = 98
        Me.PersonSelector1.WithUnknown = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 519)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'txtLockedBefore
        '
        Me.txtLockedBefore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLockedBefore.EditValue = ""
        Me.txtLockedBefore.Enabled = False
        Me.txtLockedBefore.Location = New System.Drawing.Point(12, 68)
        Me.txtLockedBefore.Name = "txtLockedBefore"
        Me.txtLockedBefore.Properties.Mask.EditMask = "n0"
        Me.txtLockedBefore.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtLockedBefore.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLockedBefore.Properties.MaxLength = 20
        Me.txtLockedBefore.Size = New System.Drawing.Size(715, 20)
        Me.txtLockedBefore.StyleController = Me.LayoutControl1
        Me.txtLockedBefore.TabIndex = 5
        '
        'txtOldCredit
        '
        Me.txtOldCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOldCredit.EditValue = ""
        Me.txtOldCredit.Enabled = False
        Me.txtOldCredit.Location = New System.Drawing.Point(12, 44)
        Me.txtOldCredit.Name = "txtOldCredit"
        Me.txtOldCredit.Properties.Mask.EditMask = "n0"
        Me.txtOldCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOldCredit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOldCredit.Properties.MaxLength = 20
        Me.txtOldCredit.Size = New System.Drawing.Size(715, 20)
        Me.txtOldCredit.StyleController = Me.LayoutControl1
        Me.txtOldCredit.TabIndex = 4
        '
        'trlsUnlockedCredits
        '
        Me.trlsUnlockedCredits.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.trlsUnlockedCredits.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.trlsUnlockedCredits.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolUnlockedId, Me.trlscolUnlockedType, Me.trlscolUnlockedGroup, Me.trlscolUnlockedUnit, Me.trlscolUnlockedAmount, Me.trlscolUnlockedLockDate, Me.trlscolUnlockedReason, Me.trlscolUnlockedDate})
        Me.trlsUnlockedCredits.Cursor = System.Windows.Forms.Cursors.Default
        Me.trlsUnlockedCredits.Location = New System.Drawing.Point(24, 126)
        Me.trlsUnlockedCredits.Name = "trlsUnlockedCredits"
        Me.trlsUnlockedCredits.OptionsView.ShowRoot = False
        Me.trlsUnlockedCredits.OptionsView.ShowSummaryFooter = True
        Me.trlsUnlockedCredits.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox3, Me.RepositoryItemImageComboBoxGroup3, Me.RepositoryItemCalcEdit3})
        Me.trlsUnlockedCredits.Size = New System.Drawing.Size(807, 377)
        Me.trlsUnlockedCredits.TabIndex = 87
        '
        'trlscolUnlockedId
        '
        Me.trlscolUnlockedId.Caption = "شناسه آزادسازی"
        Me.trlscolUnlockedId.FieldName = "شناسه آزادسازی"
        Me.trlscolUnlockedId.Name = "trlscolUnlockedId"
        '
        'trlscolUnlockedType
        '
        Me.trlscolUnlockedType.Caption = "نوع اعتبار"
        Me.trlscolUnlockedType.ColumnEdit = Me.RepositoryItemImageComboBox3
        Me.trlscolUnlockedType.FieldName = "نوع اعتبار"
        Me.trlscolUnlockedType.Name = "trlscolUnlockedType"
        Me.trlscolUnlockedType.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedType.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedType.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedType.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedType.Visible = True
        Me.trlscolUnlockedType.VisibleIndex = 0
        Me.trlscolUnlockedType.Width = 102
        '
        'RepositoryItemImageComboBox3
        '
        Me.RepositoryItemImageComboBox3.AutoHeight = False
        Me.RepositoryItemImageComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox3.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شهریه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کمک شهریه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه تعمیرات", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض خودرو", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBox3.Name = "RepositoryItemImageComboBox3"
        '
        'trlscolUnlockedGroup
        '
        Me.trlscolUnlockedGroup.Caption = "گروه"
        Me.trlscolUnlockedGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup3
        Me.trlscolUnlockedGroup.FieldName = "گروه"
        Me.trlscolUnlockedGroup.Name = "trlscolUnlockedGroup"
        Me.trlscolUnlockedGroup.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedGroup.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedGroup.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedGroup.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedGroup.Visible = True
        Me.trlscolUnlockedGroup.VisibleIndex = 1
        Me.trlscolUnlockedGroup.Width = 120
        '
        'RepositoryItemImageComboBoxGroup3
        '
        Me.RepositoryItemImageComboBoxGroup3.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup3.Name = "RepositoryItemImageComboBoxGroup3"
        '
        'trlscolUnlockedUnit
        '
        Me.trlscolUnlockedUnit.Caption = "واحد"
        Me.trlscolUnlockedUnit.FieldName = "واحد"
        Me.trlscolUnlockedUnit.Name = "trlscolUnlockedUnit"
        Me.trlscolUnlockedUnit.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedUnit.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedUnit.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedUnit.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedUnit.Visible = True
        Me.trlscolUnlockedUnit.VisibleIndex = 2
        Me.trlscolUnlockedUnit.Width = 100
        '
        'trlscolUnlockedAmount
        '
        Me.trlscolUnlockedAmount.Caption = "مقدار"
        Me.trlscolUnlockedAmount.FieldName = "مقدار"
        Me.trlscolUnlockedAmount.Format.FormatString = "n0"
        Me.trlscolUnlockedAmount.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolUnlockedAmount.Name = "trlscolUnlockedAmount"
        Me.trlscolUnlockedAmount.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedAmount.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedAmount.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedAmount.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedAmount.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolUnlockedAmount.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolUnlockedAmount.Visible = True
        Me.trlscolUnlockedAmount.VisibleIndex = 3
        Me.trlscolUnlockedAmount.Width = 101
        '
        'trlscolUnlockedLockDate
        '
        Me.trlscolUnlockedLockDate.Caption = "تاریخ قفل"
        Me.trlscolUnlockedLockDate.FieldName = "تاریخ قفل"
        Me.trlscolUnlockedLockDate.Name = "trlscolUnlockedLockDate"
        Me.trlscolUnlockedLockDate.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedLockDate.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedLockDate.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedLockDate.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedLockDate.SummaryFooterStrFormat = ""
        Me.trlscolUnlockedLockDate.Visible = True
        Me.trlscolUnlockedLockDate.VisibleIndex = 4
        Me.trlscolUnlockedLockDate.Width = 80
        '
        'trlscolUnlockedReason
        '
        Me.trlscolUnlockedReason.Caption = "علت آزادسازی"
        Me.trlscolUnlockedReason.FieldName = "علت آزادسازی"
        Me.trlscolUnlockedReason.Name = "trlscolUnlockedReason"
        Me.trlscolUnlockedReason.OptionsColumn.AllowEdit = False
        Me.trlscolUnlockedReason.OptionsColumn.AllowFocus = False
        Me.trlscolUnlockedReason.OptionsColumn.AllowMove = False
        Me.trlscolUnlockedReason.OptionsColumn.ReadOnly = True
        Me.trlscolUnlockedReason.Visible = True
        Me.trlscolUnlockedReason.VisibleIndex = 6
        '
        'PersonUnitSelector1
        '
        Me.PersonUnitSelector1.CanClear = True
        Me.PersonUnitSelector1.EditValue = 0
        Me.PersonUnitSelector1.Location = New System.Drawing.Point(216, 430)
        Me.PersonUnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonUnitSelector1.Name = "PersonUnitSelector1"
        Me.PersonUnitSelector1.ReadOnly = False
        Me.PersonUnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonUnitSelector1.Size = New System.Drawing.Size(102, 28)
        Me.PersonUnitSelector1.TabIndex = 99
        '
        'cmbLockType
        '
        Me.cmbLockType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLockType.Location = New System.Drawing.Point(348, 430)
        Me.cmbLockType.Name = "cmbLockType"
        Me.cmbLockType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLockType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شهریه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کمک شهریه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه تعمیرات", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض خودرو", CType(4, Byte), -1)})
        Me.cmbLockType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbLockType.Size = New System.Drawing.Size(168, 20)
        Me.cmbLockType.StyleController = Me.LayoutControl1
        Me.cmbLockType.TabIndex = 96
        '
        'CalcEditCustomValue
        '
        Me.CalcEditCustomValue.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CalcEditCustomValue.Location = New System.Drawing.Point(27, 430)
        Me.CalcEditCustomValue.Name = "CalcEditCustomValue"
        Me.CalcEditCustomValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCustomValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.CalcEditCustomValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditCustomValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditCustomValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCustomValue.Properties.MaxLength = 10
        Me.CalcEditCustomValue.Size = New System.Drawing.Size(90, 20)
        Me.CalcEditCustomValue.StyleController = Me.LayoutControl1
        Me.CalcEditCustomValue.TabIndex = 96
        '
        'chkCustom
        '
        Me.chkCustom.Location = New System.Drawing.Point(598, 427)
        Me.chkCustom.Name = "chkCustom"
        Me.chkCustom.Properties.Caption = "مبلغ دلخواه"
        Me.chkCustom.Size = New System.Drawing.Size(117, 19)
        Me.chkCustom.StyleController = Me.LayoutControl1
        Me.chkCustom.TabIndex = 97
        '
        'btnLock
        '
        Me.btnLock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLock.Image = CType(resources.GetObject("btnLock.Image"), System.Drawing.Image)
        Me.btnLock.Location = New System.Drawing.Point(24, 465)
        Me.btnLock.Name = "btnLock"
        Me.btnLock.Size = New System.Drawing.Size(132, 38)
        Me.btnLock.StyleController = Me.LayoutControl1
        Me.btnLock.TabIndex = 11
        Me.btnLock.Text = "قفل کردن"
        '
        'trlsCredits2Lock
        '
        Me.trlsCredits2Lock.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.trlsCredits2Lock.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.trlsCredits2Lock.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolCreditLockType, Me.trlscolGroup, Me.trlscolUnitName, Me.trlscolUnitId, Me.trlscolLockingAmount, Me.trlscolLockedAmount, Me.trlscolToLock, Me.trlscolLockAmount})
        Me.trlsCredits2Lock.Cursor = System.Windows.Forms.Cursors.Default
        TreeListFormatRule1.ApplyToRow = True
        TreeListFormatRule1.Column = Me.trlscolLockAmount
        TreeListFormatRule1.Name = "FormatRule2"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[اعتبار جابجایی] = [مقدار دست نخورده]"
        TreeListFormatRule1.Rule = FormatConditionRuleExpression1
        TreeListFormatRule2.ApplyToRow = True
        TreeListFormatRule2.Column = Me.trlscolLockAmount
        TreeListFormatRule2.Name = "FormatRule3"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "0 < [مقدار دست نخورده] and [مقدار دست نخورده] < [اعتبار جابجایی]"
        TreeListFormatRule2.Rule = FormatConditionRuleExpression2
        TreeListFormatRule3.ApplyToRow = True
        TreeListFormatRule3.Column = Me.trlscolLockAmount
        TreeListFormatRule3.Name = "Format0"
        FormatConditionRuleExpression3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleExpression3.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression3.Expression = "[مقدار دست نخورده] < [اعتبار جابجایی]"
        TreeListFormatRule3.Rule = FormatConditionRuleExpression3
        Me.trlsCredits2Lock.FormatRules.Add(TreeListFormatRule1)
        Me.trlsCredits2Lock.FormatRules.Add(TreeListFormatRule2)
        Me.trlsCredits2Lock.FormatRules.Add(TreeListFormatRule3)
        Me.trlsCredits2Lock.Location = New System.Drawing.Point(24, 126)
        Me.trlsCredits2Lock.Name = "trlsCredits2Lock"
        Me.trlsCredits2Lock.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.trlsCredits2Lock.OptionsView.ShowRoot = False
        Me.trlsCredits2Lock.OptionsView.ShowSummaryFooter = True
        Me.trlsCredits2Lock.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxDueType, Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemCalcEdit1})
        Me.trlsCredits2Lock.Size = New System.Drawing.Size(691, 297)
        Me.trlsCredits2Lock.TabIndex = 84
        '
        'trlscolCreditLockType
        '
        Me.trlscolCreditLockType.Caption = "نوع اعتبار"
        Me.trlscolCreditLockType.ColumnEdit = Me.RepositoryItemImageComboBoxDueType
        Me.trlscolCreditLockType.FieldName = "نوع اعتبار"
        Me.trlscolCreditLockType.Name = "trlscolCreditLockType"
        Me.trlscolCreditLockType.OptionsColumn.AllowEdit = False
        Me.trlscolCreditLockType.OptionsColumn.AllowFocus = False
        Me.trlscolCreditLockType.OptionsColumn.AllowMove = False
        Me.trlscolCreditLockType.OptionsColumn.ReadOnly = True
        Me.trlscolCreditLockType.Visible = True
        Me.trlscolCreditLockType.VisibleIndex = 0
        Me.trlscolCreditLockType.Width = 102
        '
        'RepositoryItemImageComboBoxDueType
        '
        Me.RepositoryItemImageComboBoxDueType.AutoHeight = False
        Me.RepositoryItemImageComboBoxDueType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxDueType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شهریه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کمک شهریه", CType(2, Byte), -1)})
        Me.RepositoryItemImageComboBoxDueType.Name = "RepositoryItemImageComboBoxDueType"
        '
        'trlscolGroup
        '
        Me.trlscolGroup.Caption = "گروه"
        Me.trlscolGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.trlscolGroup.FieldName = "گروه"
        Me.trlscolGroup.Name = "trlscolGroup"
        Me.trlscolGroup.OptionsColumn.AllowEdit = False
        Me.trlscolGroup.OptionsColumn.AllowFocus = False
        Me.trlscolGroup.OptionsColumn.AllowMove = False
        Me.trlscolGroup.OptionsColumn.ReadOnly = True
        Me.trlscolGroup.Visible = True
        Me.trlscolGroup.VisibleIndex = 1
        Me.trlscolGroup.Width = 120
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'trlscolUnitName
        '
        Me.trlscolUnitName.Caption = "واحد"
        Me.trlscolUnitName.FieldName = "واحد"
        Me.trlscolUnitName.Name = "trlscolUnitName"
        Me.trlscolUnitName.OptionsColumn.AllowEdit = False
        Me.trlscolUnitName.OptionsColumn.AllowFocus = False
        Me.trlscolUnitName.OptionsColumn.AllowMove = False
        Me.trlscolUnitName.OptionsColumn.ReadOnly = True
        Me.trlscolUnitName.Visible = True
        Me.trlscolUnitName.VisibleIndex = 2
        Me.trlscolUnitName.Width = 100
        '
        'trlscolUnitId
        '
        Me.trlscolUnitId.Caption = "شناسه واحد"
        Me.trlscolUnitId.FieldName = "شناسه واحد"
        Me.trlscolUnitId.Name = "trlscolUnitId"
        '
        'trlscolLockingAmount
        '
        Me.trlscolLockingAmount.Caption = "مقدار در حال قفل"
        Me.trlscolLockingAmount.FieldName = "مقدار در حال قفل"
        Me.trlscolLockingAmount.Format.FormatString = "n0"
        Me.trlscolLockingAmount.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolLockingAmount.Name = "trlscolLockingAmount"
        Me.trlscolLockingAmount.OptionsColumn.AllowEdit = False
        Me.trlscolLockingAmount.OptionsColumn.AllowFocus = False
        Me.trlscolLockingAmount.OptionsColumn.AllowMove = False
        Me.trlscolLockingAmount.OptionsColumn.ReadOnly = True
        Me.trlscolLockingAmount.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolLockingAmount.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolLockingAmount.Visible = True
        Me.trlscolLockingAmount.VisibleIndex = 3
        Me.trlscolLockingAmount.Width = 101
        '
        'trlscolLockedAmount
        '
        Me.trlscolLockedAmount.Caption = "مقدار قفل"
        Me.trlscolLockedAmount.FieldName = "مقدار قفل"
        Me.trlscolLockedAmount.Format.FormatString = "n0"
        Me.trlscolLockedAmount.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolLockedAmount.Name = "trlscolLockedAmount"
        Me.trlscolLockedAmount.OptionsColumn.AllowEdit = False
        Me.trlscolLockedAmount.OptionsColumn.AllowFocus = False
        Me.trlscolLockedAmount.OptionsColumn.AllowMove = False
        Me.trlscolLockedAmount.OptionsColumn.ReadOnly = True
        Me.trlscolLockedAmount.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolLockedAmount.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolLockedAmount.Visible = True
        Me.trlscolLockedAmount.VisibleIndex = 4
        Me.trlscolLockedAmount.Width = 80
        '
        'trlscolToLock
        '
        Me.trlscolToLock.Caption = "اعتبار جابجایی"
        Me.trlscolToLock.FieldName = "اعتبار جابجایی"
        Me.trlscolToLock.Name = "trlscolToLock"
        '
        'txtNewCredit
        '
        Me.txtNewCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewCredit.EditValue = ""
        Me.txtNewCredit.Enabled = False
        Me.txtNewCredit.Location = New System.Drawing.Point(160, 465)
        Me.txtNewCredit.Name = "txtNewCredit"
        Me.txtNewCredit.Properties.Mask.EditMask = "n0"
        Me.txtNewCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNewCredit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNewCredit.Properties.MaxLength = 20
        Me.txtNewCredit.Size = New System.Drawing.Size(555, 20)
        Me.txtNewCredit.StyleController = Me.LayoutControl1
        Me.txtNewCredit.TabIndex = 6
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule1.ErrorText = "مقدار اعتبار باقیمانده نمی تواند کوچکتر یا مساوی صفر باشد"
        ConditionValidationRule1.Value1 = "0"
        Me.DxValidationProvider1.SetValidationRule(Me.txtNewCredit, ConditionValidationRule1)
        '
        'grdLockedCredis
        '
        Me.grdLockedCredis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.First.Hint = "ابتدا"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Last.Hint = "انتها"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdLockedCredis.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdLockedCredis.EmbeddedNavigator.TextStringFormat = "مورد {0} از {1}"
        Me.grdLockedCredis.Location = New System.Drawing.Point(24, 126)
        Me.grdLockedCredis.MainView = Me.grdviewLockedCredits
        Me.grdLockedCredis.Name = "grdLockedCredis"
        Me.grdLockedCredis.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox2})
        Me.grdLockedCredis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdLockedCredis.Size = New System.Drawing.Size(807, 335)
        Me.grdLockedCredis.TabIndex = 96
        Me.grdLockedCredis.UseEmbeddedNavigator = True
        Me.grdLockedCredis.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewLockedCredits})
        '
        'grdviewLockedCredits
        '
        Me.grdviewLockedCredits.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewLockedCredits.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.grdviewLockedCredits.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("IRANSansWeb", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewLockedCredits.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewLockedCredits.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("IRANSansWeb", 9.75!)
        Me.grdviewLockedCredits.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewLockedCredits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colGroupName, Me.colLockType, Me.colPersonName, Me.colAmount, Me.colUnitName, Me.colLockDate})
        Me.grdviewLockedCredits.GridControl = Me.grdLockedCredis
        Me.grdviewLockedCredits.Name = "grdviewLockedCredits"
        Me.grdviewLockedCredits.OptionsFind.AlwaysVisible = True
        Me.grdviewLockedCredits.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.grdviewLockedCredits.OptionsFind.ShowCloseButton = False
        Me.grdviewLockedCredits.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewLockedCredits.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewLockedCredits.OptionsView.ShowFooter = True
        Me.grdviewLockedCredits.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.FieldName = "id"
        Me.colId.Name = "colId"
        '
        'colGroupName
        '
        Me.colGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.Caption = "گروه"
        Me.colGroupName.FieldName = "نام گروه"
        Me.colGroupName.MaxWidth = 200
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupName.OptionsColumn.AllowFocus = False
        Me.colGroupName.OptionsColumn.ReadOnly = True
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        Me.colGroupName.Width = 100
        '
        'colLockType
        '
        Me.colLockType.AppearanceCell.Options.UseTextOptions = True
        Me.colLockType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colLockType.AppearanceHeader.Options.UseTextOptions = True
        Me.colLockType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLockType.Caption = "نوع اعتبار"
        Me.colLockType.ColumnEdit = Me.RepositoryItemImageComboBox2
        Me.colLockType.FieldName = "lock_type"
        Me.colLockType.MaxWidth = 150
        Me.colLockType.Name = "colLockType"
        Me.colLockType.OptionsColumn.AllowEdit = False
        Me.colLockType.OptionsColumn.AllowFocus = False
        Me.colLockType.OptionsColumn.ReadOnly = True
        Me.colLockType.Visible = True
        Me.colLockType.VisibleIndex = 3
        Me.colLockType.Width = 60
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شهریه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کمک شهریه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه تعمیرات", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض خودرو", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "نام صاحب اعتبار"
        Me.colPersonName.FieldName = "person_name"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 50
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مقدار"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "amount"
        Me.colAmount.MaxWidth = 150
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "amount", "{0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        Me.colAmount.Width = 60
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "واحد"
        Me.colUnitName.MaxWidth = 150
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "واحد", "{0:n0}")})
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        Me.colUnitName.Width = 57
        '
        'colLockDate
        '
        Me.colLockDate.AppearanceCell.Options.UseTextOptions = True
        Me.colLockDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLockDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colLockDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLockDate.Caption = "تاریخ قفل"
        Me.colLockDate.FieldName = "lock_date"
        Me.colLockDate.MaxWidth = 100
        Me.colLockDate.MinWidth = 100
        Me.colLockDate.Name = "colLockDate"
        Me.colLockDate.OptionsColumn.AllowEdit = False
        Me.colLockDate.OptionsColumn.AllowFocus = False
        Me.colLockDate.OptionsColumn.ReadOnly = True
        Me.colLockDate.Visible = True
        Me.colLockDate.VisibleIndex = 5
        Me.colLockDate.Width = 100
        '
        'btnPrintList
        '
        Me.btnPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintList.Image = CType(resources.GetObject("btnPrintList.Image"), System.Drawing.Image)
        Me.btnPrintList.Location = New System.Drawing.Point(736, 465)
        Me.btnPrintList.Name = "btnPrintList"
        Me.btnPrintList.Size = New System.Drawing.Size(95, 38)
        Me.btnPrintList.StyleController = Me.LayoutControl1
        Me.btnPrintList.TabIndex = 100
        Me.btnPrintList.Text = "چاپ لیست"
        '
        'MemoEditUnlockReason
        '
        Me.MemoEditUnlockReason.Location = New System.Drawing.Point(137, 465)
        Me.MemoEditUnlockReason.Name = "MemoEditUnlockReason"
        Me.MemoEditUnlockReason.Size = New System.Drawing.Size(578, 38)
        Me.MemoEditUnlockReason.StyleController = Me.LayoutControl1
        Me.MemoEditUnlockReason.TabIndex = 88
        '
        'btnUnlock
        '
        Me.btnUnlock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnlock.Image = CType(resources.GetObject("btnUnlock.Image"), System.Drawing.Image)
        Me.btnUnlock.Location = New System.Drawing.Point(24, 465)
        Me.btnUnlock.Name = "btnUnlock"
        Me.btnUnlock.Size = New System.Drawing.Size(109, 38)
        Me.btnUnlock.StyleController = Me.LayoutControl1
        Me.btnUnlock.TabIndex = 86
        Me.btnUnlock.Text = "آزادسازی"
        '
        'trlsLockCredits2Unlock
        '
        Me.trlsLockCredits2Unlock.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.trlsLockCredits2Unlock.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.trlsLockCredits2Unlock.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlsLockedId, Me.trlsLockedType, Me.trlsLockedGroup, Me.trlsLockedUnit, Me.trlsLockedAmount})
        Me.trlsLockCredits2Unlock.Location = New System.Drawing.Point(24, 126)
        Me.trlsLockCredits2Unlock.Name = "trlsLockCredits2Unlock"
        Me.trlsLockCredits2Unlock.OptionsSelection.MultiSelect = True
        Me.trlsLockCredits2Unlock.OptionsView.EnableAppearanceEvenRow = True
        Me.trlsLockCredits2Unlock.OptionsView.EnableAppearanceOddRow = True
        Me.trlsLockCredits2Unlock.OptionsView.ShowCheckBoxes = True
        Me.trlsLockCredits2Unlock.OptionsView.ShowRoot = False
        Me.trlsLockCredits2Unlock.OptionsView.ShowSummaryFooter = True
        Me.trlsLockCredits2Unlock.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroup2, Me.RepositoryItemCalcEdit2})
        Me.trlsLockCredits2Unlock.Size = New System.Drawing.Size(807, 335)
        Me.trlsLockCredits2Unlock.TabIndex = 85
        '
        'trlsLockedId
        '
        Me.trlsLockedId.Caption = "شناسه قفل"
        Me.trlsLockedId.FieldName = "شناسه قفل"
        Me.trlsLockedId.Name = "trlsLockedId"
        '
        'trlsLockedType
        '
        Me.trlsLockedType.Caption = "نوع اعتبار"
        Me.trlsLockedType.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.trlsLockedType.FieldName = "نوع اعتبار"
        Me.trlsLockedType.MinWidth = 34
        Me.trlsLockedType.Name = "trlsLockedType"
        Me.trlsLockedType.OptionsColumn.AllowEdit = False
        Me.trlsLockedType.OptionsColumn.AllowFocus = False
        Me.trlsLockedType.OptionsColumn.AllowMove = False
        Me.trlsLockedType.OptionsColumn.ReadOnly = True
        Me.trlsLockedType.Visible = True
        Me.trlsLockedType.VisibleIndex = 0
        Me.trlsLockedType.Width = 102
        '
        'trlsLockedGroup
        '
        Me.trlsLockedGroup.Caption = "گروه"
        Me.trlsLockedGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup2
        Me.trlsLockedGroup.FieldName = "گروه"
        Me.trlsLockedGroup.Name = "trlsLockedGroup"
        Me.trlsLockedGroup.OptionsColumn.AllowEdit = False
        Me.trlsLockedGroup.OptionsColumn.AllowFocus = False
        Me.trlsLockedGroup.OptionsColumn.AllowMove = False
        Me.trlsLockedGroup.OptionsColumn.ReadOnly = True
        Me.trlsLockedGroup.Visible = True
        Me.trlsLockedGroup.VisibleIndex = 1
        Me.trlsLockedGroup.Width = 120
        '
        'RepositoryItemImageComboBoxGroup2
        '
        Me.RepositoryItemImageComboBoxGroup2.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup2.Name = "RepositoryItemImageComboBoxGroup2"
        '
        'trlsLockedUnit
        '
        Me.trlsLockedUnit.Caption = "واحد"
        Me.trlsLockedUnit.FieldName = "واحد"
        Me.trlsLockedUnit.Name = "trlsLockedUnit"
        Me.trlsLockedUnit.OptionsColumn.AllowEdit = False
        Me.trlsLockedUnit.OptionsColumn.AllowFocus = False
        Me.trlsLockedUnit.OptionsColumn.AllowMove = False
        Me.trlsLockedUnit.OptionsColumn.ReadOnly = True
        Me.trlsLockedUnit.Visible = True
        Me.trlsLockedUnit.VisibleIndex = 2
        Me.trlsLockedUnit.Width = 100
        '
        'trlsLockedAmount
        '
        Me.trlsLockedAmount.Caption = "مبلغ"
        Me.trlsLockedAmount.FieldName = "مقدار قفل"
        Me.trlsLockedAmount.Format.FormatString = "n0"
        Me.trlsLockedAmount.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlsLockedAmount.Name = "trlsLockedAmount"
        Me.trlsLockedAmount.OptionsColumn.AllowEdit = False
        Me.trlsLockedAmount.OptionsColumn.AllowFocus = False
        Me.trlsLockedAmount.OptionsColumn.AllowMove = False
        Me.trlsLockedAmount.OptionsColumn.ReadOnly = True
        Me.trlsLockedAmount.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlsLockedAmount.SummaryFooterStrFormat = "{0:n0}"
        Me.trlsLockedAmount.Visible = True
        Me.trlsLockedAmount.VisibleIndex = 3
        Me.trlsLockedAmount.Width = 80
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem12, Me.LayoutControlItem7, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(855, 569)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 80)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup2
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(835, 427)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.lcgUnlock, Me.LayoutControlGroup4, Me.LayoutControlGroup5})
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.lciCustomCheckbox, Me.lcgCustom})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(811, 381)
        Me.LayoutControlGroup2.Text = "قفل کردن"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtNewCredit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(136, 339)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(675, 42)
        Me.LayoutControlItem4.Text = "مقدار اعتبار باقیمانده"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.trlsCredits2Lock
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "lciCredits2Lock"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(811, 301)
        Me.LayoutControlItem6.Text = "اعتبارات قابل قفل"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnLock
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 339)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(136, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'lciCustomCheckbox
        '
        Me.lciCustomCheckbox.Control = Me.chkCustom
        Me.lciCustomCheckbox.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lciCustomCheckbox.Location = New System.Drawing.Point(574, 301)
        Me.lciCustomCheckbox.Name = "lciCustomCheckbox"
        Me.lciCustomCheckbox.Size = New System.Drawing.Size(237, 38)
        Me.lciCustomCheckbox.Text = "مبلغ دلخواه"
        Me.lciCustomCheckbox.TextSize = New System.Drawing.Size(113, 13)
        '
        'lcgCustom
        '
        Me.lcgCustom.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciLockType, Me.lciCustomAmount, Me.LayoutControlItem13})
        Me.lcgCustom.Location = New System.Drawing.Point(0, 301)
        Me.lcgCustom.Name = "lcgCustom"
        Me.lcgCustom.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgCustom.Size = New System.Drawing.Size(574, 38)
        Me.lcgCustom.TextVisible = False
        '
        'lciLockType
        '
        Me.lciLockType.Control = Me.cmbLockType
        Me.lciLockType.Location = New System.Drawing.Point(321, 0)
        Me.lciLockType.Name = "lciLockType"
        Me.lciLockType.Size = New System.Drawing.Size(247, 32)
        Me.lciLockType.Text = "نوع اعتبار"
        Me.lciLockType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciLockType.TextSize = New System.Drawing.Size(70, 13)
        Me.lciLockType.TextToControlDistance = 5
        '
        'lciCustomAmount
        '
        Me.lciCustomAmount.Control = Me.CalcEditCustomValue
        Me.lciCustomAmount.Location = New System.Drawing.Point(0, 0)
        Me.lciCustomAmount.Name = "lciCustomAmount"
        Me.lciCustomAmount.Size = New System.Drawing.Size(189, 32)
        Me.lciCustomAmount.Text = "مبلغ قفل"
        Me.lciCustomAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciCustomAmount.TextSize = New System.Drawing.Size(90, 13)
        Me.lciCustomAmount.TextToControlDistance = 5
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.PersonUnitSelector1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(189, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(132, 32)
        Me.LayoutControlItem13.Text = "واحد"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'lcgUnlock
        '
        Me.lcgUnlock.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem11})
        Me.lcgUnlock.Location = New System.Drawing.Point(0, 0)
        Me.lcgUnlock.Name = "lcgUnlock"
        Me.lcgUnlock.Size = New System.Drawing.Size(811, 381)
        Me.lcgUnlock.Text = " آزادسازی اعتبار"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.trlsLockCredits2Unlock
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(811, 339)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnUnlock
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 339)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(113, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.MemoEditUnlockReason
        Me.LayoutControlItem11.Location = New System.Drawing.Point(113, 339)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(698, 42)
        Me.LayoutControlItem11.Text = "علت آزادسازی"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(811, 381)
        Me.LayoutControlGroup4.Text = "اعتبارات آزاد شده"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.trlsUnlockedCredits
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(811, 381)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlItem14, Me.LayoutControlItem15})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(811, 381)
        Me.LayoutControlGroup5.Text = "قفل اعتبارات"
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 339)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(712, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnPrintList
        Me.LayoutControlItem14.Location = New System.Drawing.Point(712, 339)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(99, 42)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.grdLockedCredis
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(811, 339)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtOldCredit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(835, 24)
        Me.LayoutControlItem2.Text = "مجموع اعتبارات سرپرست"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.txtLockedBefore
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(835, 24)
        Me.LayoutControlItem3.Text = "مجموع اعتبارات قفل شده سرپرست"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.PersonSelector1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(835, 32)
        Me.LayoutControlItem12.Text = "انتخاب سرپرست"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(113, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 507)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 507)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(750, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(282, 243)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("IRANSansWeb", 12.0!)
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
        Me.LabelControl1.Text = "عملیات با موفقیت انجام شد"
        '
        'optCreditLockUnlonk
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(855, 569)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "optCreditLockUnlonk"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "قفل و آزادسازی اعتبار"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtLockedBefore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsUnlockedCredits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLockType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCustomValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsCredits2Lock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLockedCredis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewLockedCredits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditUnlockReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsLockCredits2Unlock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCustomCheckbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLockType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCustomAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgUnlock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcgUnlock As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtNewCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLockedBefore As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOldCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlsCredits2Lock As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolCreditLockType As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxDueType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolLockedAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolGroup As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolUnitName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolLockingAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolLockAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnLock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlscolToLock As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsLockCredits2Unlock As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlsLockedType As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsLockedGroup As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlsLockedUnit As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsLockedAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnUnlock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlsUnlockedCredits As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolUnlockedType As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolUnlockedGroup As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolUnlockedUnit As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnlockedAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnlockedLockDate As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnlockedReason As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnlockedDate As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCalcEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEditUnlockReason As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlsLockedId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnlockedId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditCustomValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkCustom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciCustomCheckbox As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCustomAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbLockType As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciLockType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgCustom As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersonUnitSelector1 As Zenrerix.PersonUnitSelector
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents btnPrintList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdLockedCredis As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewLockedCredits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLockType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLockDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolUnitId As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
