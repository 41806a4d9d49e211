<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optHazinehAddPaymentMulti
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
        Dim StyleFormatCondition1 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim StyleFormatCondition2 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim StyleFormatCondition3 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehAddPaymentMulti))
        Me.trlscolPayValue = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.SearchLookUpEditCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcEditPaidAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.trlsExpenses = New DevExpress.XtraTreeList.TreeList()
        Me.TrlscolExpID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TrlscolExpTitle = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TrlscolExpDate = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolExpValue = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolNotPaidValue = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxDueType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerPayDate = New PersianDatePicker.PersianDatePicker()
        Me.btnPay = New DevExpress.XtraEditors.SimpleButton()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.MemoExEditPaymentComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgPayDetail = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsAutoCalc = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditPaymentComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPayDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsAutoCalc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'trlscolPayValue
        '
        Me.trlscolPayValue.AppearanceCell.Options.UseTextOptions = True
        Me.trlscolPayValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.trlscolPayValue.Caption = "پرداخت"
        Me.trlscolPayValue.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.trlscolPayValue.FieldName = "پرداخت"
        Me.trlscolPayValue.Format.FormatString = "n0"
        Me.trlscolPayValue.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolPayValue.Name = "trlscolPayValue"
        Me.trlscolPayValue.OptionsColumn.AllowMove = False
        Me.trlscolPayValue.RowFooterSummary = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolPayValue.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolPayValue.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolPayValue.Visible = True
        Me.trlscolPayValue.VisibleIndex = 4
        Me.trlscolPayValue.Width = 115
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCalcEdit1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditCheques)
        Me.LayoutControl1.Controls.Add(Me.CalcEditPaidAmount)
        Me.LayoutControl1.Controls.Add(Me.trlsExpenses)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPayDate)
        Me.LayoutControl1.Controls.Add(Me.btnPay)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditPaymentComment)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(708, 286, 450, 400)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(892, 528)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(699, 432)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(125, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl1
        Me.CalcEditKarmozd.TabIndex = 93
        '
        'SearchLookUpEditCheques
        '
        Me.SearchLookUpEditCheques.Enabled = False
        Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(261, 96)
        Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
        Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditCheques.Properties.DisplayMember = "ChequeNo"
        Me.SearchLookUpEditCheques.Properties.NullText = ""
        Me.SearchLookUpEditCheques.Properties.ShowClearButton = False
        Me.SearchLookUpEditCheques.Properties.ValueMember = "ID"
        Me.SearchLookUpEditCheques.Properties.View = Me.GridView2
        Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(253, 20)
        Me.SearchLookUpEditCheques.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditCheques.TabIndex = 83
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "ID"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "شماره چک"
        Me.GridColumn4.FieldName = "ChequeNo"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "تاریخ چک"
        Me.GridColumn5.FieldName = "ChequeDate"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn6.Caption = "مبلغ"
        Me.GridColumn6.DisplayFormat.FormatString = "n0"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "Amount"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'CalcEditPaidAmount
        '
        Me.CalcEditPaidAmount.Location = New System.Drawing.Point(261, 33)
        Me.CalcEditPaidAmount.Name = "CalcEditPaidAmount"
        Me.CalcEditPaidAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaidAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaidAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditPaidAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditPaidAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaidAmount.Properties.MaxLength = 15
        Me.CalcEditPaidAmount.Size = New System.Drawing.Size(539, 20)
        Me.CalcEditPaidAmount.StyleController = Me.LayoutControl1
        Me.CalcEditPaidAmount.TabIndex = 4
        '
        'trlsExpenses
        '
        Me.trlsExpenses.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.trlsExpenses.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.trlsExpenses.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TrlscolExpID, Me.TrlscolExpTitle, Me.TrlscolExpDate, Me.trlscolExpValue, Me.trlscolNotPaidValue, Me.trlscolPayValue})
        Me.trlsExpenses.Cursor = System.Windows.Forms.Cursors.Default
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.trlscolPayValue
        StyleFormatCondition1.Name = "formatHazinehVaredNashode"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[پرداخت] > 0 AND  [پرداخت] < [باقیمانده]"
        StyleFormatCondition1.Rule = FormatConditionRuleExpression1
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.trlscolPayValue
        StyleFormatCondition2.Name = "formatHazinehPardakhtShode"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[پرداخت] > [باقیمانده]"
        StyleFormatCondition2.Rule = FormatConditionRuleExpression2
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.trlscolPayValue
        StyleFormatCondition3.Name = "hazinehBishAzHadReghom"
        FormatConditionRuleExpression3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleExpression3.Appearance.ForeColor = System.Drawing.Color.Maroon
        FormatConditionRuleExpression3.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression3.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression3.Expression = "[پرداخت] < 0"
        StyleFormatCondition3.Rule = FormatConditionRuleExpression3
        Me.trlsExpenses.FormatRules.Add(StyleFormatCondition1)
        Me.trlsExpenses.FormatRules.Add(StyleFormatCondition2)
        Me.trlsExpenses.FormatRules.Add(StyleFormatCondition3)
        Me.trlsExpenses.Location = New System.Drawing.Point(8, 154)
        Me.trlsExpenses.Name = "trlsExpenses"
        Me.trlsExpenses.OptionsFind.AllowFindPanel = True
        Me.trlsExpenses.OptionsFind.AlwaysVisible = True
        Me.trlsExpenses.OptionsFind.FindNullPrompt = "مقداری وارد کنید ..."
        Me.trlsExpenses.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.trlsExpenses.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.trlsExpenses.OptionsView.EnableAppearanceEvenRow = True
        Me.trlsExpenses.OptionsView.EnableAppearanceOddRow = True
        Me.trlsExpenses.OptionsView.ShowRoot = False
        Me.trlsExpenses.OptionsView.ShowSummaryFooter = True
        Me.trlsExpenses.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxDueType, Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemCalcEdit1})
        Me.trlsExpenses.Size = New System.Drawing.Size(876, 270)
        Me.trlsExpenses.TabIndex = 83
        '
        'TrlscolExpID
        '
        Me.TrlscolExpID.Caption = "شماره پرداخت"
        Me.TrlscolExpID.FieldName = "ID"
        Me.TrlscolExpID.Name = "TrlscolExpID"
        Me.TrlscolExpID.Width = 102
        '
        'TrlscolExpTitle
        '
        Me.TrlscolExpTitle.Caption = "عنوان"
        Me.TrlscolExpTitle.FieldName = "ExpName"
        Me.TrlscolExpTitle.Name = "TrlscolExpTitle"
        Me.TrlscolExpTitle.OptionsColumn.AllowEdit = False
        Me.TrlscolExpTitle.OptionsColumn.AllowFocus = False
        Me.TrlscolExpTitle.OptionsColumn.AllowMove = False
        Me.TrlscolExpTitle.OptionsColumn.ReadOnly = True
        Me.TrlscolExpTitle.Visible = True
        Me.TrlscolExpTitle.VisibleIndex = 0
        Me.TrlscolExpTitle.Width = 180
        '
        'TrlscolExpDate
        '
        Me.TrlscolExpDate.Caption = "تاریخ"
        Me.TrlscolExpDate.FieldName = "تاریخ"
        Me.TrlscolExpDate.Name = "TrlscolExpDate"
        Me.TrlscolExpDate.OptionsColumn.AllowEdit = False
        Me.TrlscolExpDate.OptionsColumn.AllowFocus = False
        Me.TrlscolExpDate.OptionsColumn.AllowMove = False
        Me.TrlscolExpDate.OptionsColumn.ReadOnly = True
        Me.TrlscolExpDate.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.TrlscolExpDate.Visible = True
        Me.TrlscolExpDate.VisibleIndex = 1
        Me.TrlscolExpDate.Width = 80
        '
        'trlscolExpValue
        '
        Me.trlscolExpValue.Caption = "مبلغ پرداختی"
        Me.trlscolExpValue.FieldName = "مبلغ پرداختی"
        Me.trlscolExpValue.Format.FormatString = "n"
        Me.trlscolExpValue.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolExpValue.Name = "trlscolExpValue"
        Me.trlscolExpValue.OptionsColumn.AllowEdit = False
        Me.trlscolExpValue.OptionsColumn.AllowFocus = False
        Me.trlscolExpValue.OptionsColumn.AllowMove = False
        Me.trlscolExpValue.OptionsColumn.ReadOnly = True
        Me.trlscolExpValue.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolExpValue.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolExpValue.Visible = True
        Me.trlscolExpValue.VisibleIndex = 2
        '
        'trlscolNotPaidValue
        '
        Me.trlscolNotPaidValue.Caption = "باقیمانده"
        Me.trlscolNotPaidValue.FieldName = "باقیمانده"
        Me.trlscolNotPaidValue.Format.FormatString = "n0"
        Me.trlscolNotPaidValue.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolNotPaidValue.Name = "trlscolNotPaidValue"
        Me.trlscolNotPaidValue.OptionsColumn.AllowEdit = False
        Me.trlscolNotPaidValue.OptionsColumn.AllowFocus = False
        Me.trlscolNotPaidValue.OptionsColumn.AllowMove = False
        Me.trlscolNotPaidValue.OptionsColumn.ReadOnly = True
        Me.trlscolNotPaidValue.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolNotPaidValue.SummaryFooterStrFormat = "{0:n0}"
        Me.trlscolNotPaidValue.Visible = True
        Me.trlscolNotPaidValue.VisibleIndex = 3
        Me.trlscolNotPaidValue.Width = 101
        '
        'RepositoryItemImageComboBoxDueType
        '
        Me.RepositoryItemImageComboBoxDueType.AutoHeight = False
        Me.RepositoryItemImageComboBoxDueType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxDueType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("دستمزد", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("محصول", CType(3, Byte), -1)})
        Me.RepositoryItemImageComboBoxDueType.Name = "RepositoryItemImageComboBoxDueType"
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(603, 96)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(197, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 58
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 486)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(135, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "انصراف"
        '
        'PersianDatePickerPayDate
        '
        Me.PersianDatePickerPayDate.EnterMoveNextControl = False
        Me.PersianDatePickerPayDate.LoadEmpty = False
        Me.PersianDatePickerPayDate.Location = New System.Drawing.Point(7, 33)
        Me.PersianDatePickerPayDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerPayDate.Name = "PersianDatePickerPayDate"
        Me.PersianDatePickerPayDate.ReadOnly = False
        Me.PersianDatePickerPayDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPayDate.Serial = "15970312"
        Me.PersianDatePickerPayDate.Size = New System.Drawing.Size(165, 30)
        Me.PersianDatePickerPayDate.TabIndex = 57
        '
        'btnPay
        '
        Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"), System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(704, 486)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(184, 38)
        Me.btnPay.StyleController = Me.LayoutControl1
        Me.btnPay.TabIndex = 10
        Me.btnPay.Text = "پرداخت"
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(7, 67)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "بانکی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "چکی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "کارتی")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(507, 25)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 6
        '
        'MemoExEditPaymentComment
        '
        Me.MemoExEditPaymentComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditPaymentComment.Location = New System.Drawing.Point(7, 96)
        Me.MemoExEditPaymentComment.Name = "MemoExEditPaymentComment"
        Me.MemoExEditPaymentComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditPaymentComment.Properties.ShowIcon = False
        Me.MemoExEditPaymentComment.Size = New System.Drawing.Size(165, 20)
        Me.MemoExEditPaymentComment.StyleController = Me.LayoutControl1
        Me.MemoExEditPaymentComment.TabIndex = 9
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(603, 67)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(197, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem13, Me.LayoutControlItem16, Me.lcgPayDetail, Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.lciKarmozd, Me.SimpleLabelItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(892, 528)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "گروه زیرمجموعه تعداد و مقدار"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(888, 308)
        Me.LayoutControlGroup2.Text = "گروه زیرمجموعه تعداد و مقدار"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.trlsExpenses
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(880, 274)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnPay
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(700, 482)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(188, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnClose
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 482)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(139, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'lcgPayDetail
        '
        Me.lcgPayDetail.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.lciRefNo, Me.lciCheques, Me.LayoutControlItem10, Me.LayoutControlItem12})
        Me.lcgPayDetail.Location = New System.Drawing.Point(0, 0)
        Me.lcgPayDetail.Name = "lcgPayDetail"
        Me.lcgPayDetail.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgPayDetail.Size = New System.Drawing.Size(888, 120)
        Me.lcgPayDetail.Text = "مشخصات پرداخت"
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.CalcEditPaidAmount
        Me.LayoutControlItem15.Location = New System.Drawing.Point(254, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem1"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(628, 34)
        Me.LayoutControlItem15.Text = "کل مبلغ پرداختی"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(82, 21)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.cmbAccounts
        Me.LayoutControlItem6.CustomizationFormText = "حساب پرداخت"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(596, 34)
        Me.LayoutControlItem6.Name = "LayoutControlItem2"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(286, 29)
        Me.LayoutControlItem6.Text = "حساب پرداخت"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(82, 21)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem7.CustomizationFormText = "نوع پرداخت"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem7.Name = "LayoutControlItem3"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(596, 29)
        Me.LayoutControlItem7.Text = "نوع پرداخت"
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(82, 21)
        '
        'lciRefNo
        '
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.CustomizationFormText = "شماره مرجع"
        Me.lciRefNo.Location = New System.Drawing.Point(596, 63)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(286, 25)
        Me.lciRefNo.Text = "شماره مرجع"
        Me.lciRefNo.TextLocation = DevExpress.Utils.Locations.Right
        Me.lciRefNo.TextSize = New System.Drawing.Size(82, 21)
        '
        'lciCheques
        '
        Me.lciCheques.Control = Me.SearchLookUpEditCheques
        Me.lciCheques.Location = New System.Drawing.Point(254, 63)
        Me.lciCheques.Name = "lciCheques"
        Me.lciCheques.Size = New System.Drawing.Size(342, 25)
        Me.lciCheques.Text = "شماره چک"
        Me.lciCheques.TextSize = New System.Drawing.Size(82, 21)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.MemoExEditPaymentComment
        Me.LayoutControlItem10.CustomizationFormText = "توضیحات پرداخت"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 63)
        Me.LayoutControlItem10.Name = "LayoutControlItem8"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(254, 25)
        Me.LayoutControlItem10.Text = "توضیحات پرداخت"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(82, 21)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePickerPayDate
        Me.LayoutControlItem12.CustomizationFormText = "تاریخ پرداخت"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem9"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(254, 34)
        Me.LayoutControlItem12.Text = "تاریخ پرداخت"
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(82, 21)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 453)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(888, 29)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(139, 482)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 36)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 36)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(561, 42)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciKarmozd
        '
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(695, 428)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(193, 25)
        Me.lciKarmozd.Text = "مقدار دستمزد"
        Me.lciKarmozd.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciKarmozd.TextSize = New System.Drawing.Size(59, 21)
        Me.lciKarmozd.TextToControlDistance = 5
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 428)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(695, 25)
        Me.SimpleLabelItem1.Text = "کل مبلغ دستمزد"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(82, 21)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.tsAutoCalc)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(338, 501)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsAutoCalc
        '
        Me.tsAutoCalc.EditValue = True
        Me.tsAutoCalc.Location = New System.Drawing.Point(4, 4)
        Me.tsAutoCalc.Name = "tsAutoCalc"
        Me.tsAutoCalc.Properties.OffText = "خیر"
        Me.tsAutoCalc.Properties.OnText = "بله"
        Me.tsAutoCalc.Size = New System.Drawing.Size(226, 24)
        Me.tsAutoCalc.StyleController = Me.LayoutControl2
        Me.tsAutoCalc.TabIndex = 13
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(338, 501)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.tsAutoCalc
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(334, 497)
        Me.LayoutControlItem11.Text = "محاسبه خودکار مقدار پرداخت بر اساس مقدار باقیمانده دستمزدها"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(101, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.FarToNear
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(892, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 528)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("083cddff-a3ae-4c94-9585-96dad0e0578c")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(347, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(347, 528)
        Me.DockPanel1.Text = "تعدیل پرداخت"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(338, 501)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(49, 244)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(823, 40)
        Me.FlyoutPanel1.TabIndex = 88
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Yekan", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(823, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "عملیات پرداخت با موفقیت انجام شد."
        '
        'optHazinehAddPaymentMulti
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(930, 528)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optHazinehAddPaymentMulti"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پرداخت هزینه"
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditPaymentComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPayDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsAutoCalc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MemoExEditPaymentComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PersianDatePickerPayDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlsExpenses As DevExpress.XtraTreeList.TreeList
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TrlscolExpTitle As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TrlscolExpID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TrlscolExpDate As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolNotPaidValue As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolPayValue As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxDueType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents tsAutoCalc As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents CalcEditPaidAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgPayDetail As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SearchLookUpEditCheques As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciCheques As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlscolExpValue As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
End Class
