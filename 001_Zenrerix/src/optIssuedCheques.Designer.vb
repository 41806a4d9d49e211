Partial Class optIssuedCheques
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optIssuedCheques))
        Me.colCostsAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPayDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.grdIssuedCheques = New DevExpress.XtraGrid.GridControl()
        Me.grdViewIssuedCheques = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChequeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVosoolDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReturnBackDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckBook = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditCheckBooks = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemImageComboBoxAccounts4Checkbooks = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCostDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.tsWithAccountTransfer = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnRelatedCosts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.tsWithNotVosooled = New DevExpress.XtraEditors.ToggleSwitch()
        Me.PersianDatePickerVosoolDateTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerVosoolDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbVosoolDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerPayDateTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerPayDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPayDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerCheckDateTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerCheckDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbCheckDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCheckBooks = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetChequePayDate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintCheque = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPayDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPayDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciVosoolDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciVosoolDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditCheckBooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts4Checkbooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithAccountTransfer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithNotVosooled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVosoolDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPayDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCheckDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciVosoolDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciVosoolDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCostsAmount
        '
        Me.colCostsAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCostsAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCostsAmount.Caption = CStr(resources.GetObject("colCostsAmount.Caption"))
        Me.colCostsAmount.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colCostsAmount.FieldName = CStr(resources.GetObject("colCostsAmount.FieldName"))
        Me.colCostsAmount.MaxWidth = 150
        Me.colCostsAmount.MinWidth = 100
        Me.colCostsAmount.Name = CStr(resources.GetObject("colCostsAmount.Name"))
        Me.colCostsAmount.OptionsColumn.AllowEdit = False
        Me.colCostsAmount.OptionsColumn.AllowFocus = False
        Me.colCostsAmount.OptionsColumn.ReadOnly = True
        Me.colCostsAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, CStr(resources.GetObject("colCostsAmount.Summary")), CStr(resources.GetObject("colCostsAmount.Summary1")))})
        Me.colCostsAmount.Visible = True
        Me.colCostsAmount.VisibleIndex = 8
        Me.colCostsAmount.Width = 100
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = CStr(resources.GetObject("RepositoryItemTextEdit2.Mask.EditMask"))
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit2.Name = CStr(resources.GetObject("RepositoryItemTextEdit2.Name"))
        '
        'colPayDate
        '
        Me.colPayDate.Caption = CStr(resources.GetObject("colPayDate.Caption"))
        Me.colPayDate.FieldName = CStr(resources.GetObject("colPayDate.FieldName"))
        Me.colPayDate.MaxWidth = 84
        Me.colPayDate.MinWidth = 84
        Me.colPayDate.Name = CStr(resources.GetObject("colPayDate.Name"))
        Me.colPayDate.OptionsColumn.AllowEdit = False
        Me.colPayDate.OptionsColumn.AllowFocus = False
        Me.colPayDate.OptionsColumn.ReadOnly = True
        Me.colPayDate.Visible = True
        Me.colPayDate.VisibleIndex = 7
        Me.colPayDate.Width = 84
        '
        'colAccountID
        '
        Me.colAccountID.AppearanceCell.Options.UseTextOptions = True
        Me.colAccountID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAccountID.Caption = CStr(resources.GetObject("colAccountID.Caption"))
        Me.colAccountID.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts2
        Me.colAccountID.FieldName = CStr(resources.GetObject("colAccountID.FieldName"))
        Me.colAccountID.MaxWidth = 300
        Me.colAccountID.MinWidth = 150
        Me.colAccountID.Name = CStr(resources.GetObject("colAccountID.Name"))
        Me.colAccountID.Visible = True
        Me.colAccountID.VisibleIndex = 1
        Me.colAccountID.Width = 150
        '
        'RepositoryItemImageComboBoxAccounts2
        '
        Me.RepositoryItemImageComboBoxAccounts2.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts2.Name = CStr(resources.GetObject("RepositoryItemImageComboBoxAccounts2.Name"))
        '
        'grdIssuedCheques
        '
        Me.grdIssuedCheques.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Append.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Append.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.CancelEdit.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.CancelEdit.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Edit.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Edit.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.EndEdit.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.EndEdit.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.First.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.First.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Last.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Last.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Next.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Next.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.NextPage.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.NextPage.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Prev.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Prev.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.PrevPage.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.PrevPage.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Remove.Hint = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.Buttons.Remove.Hint"))
        Me.grdIssuedCheques.EmbeddedNavigator.TextStringFormat = CStr(resources.GetObject("grdIssuedCheques.EmbeddedNavigator.TextStringFormat"))
        Me.grdIssuedCheques.Font = New System.Drawing.Font(CStr(resources.GetObject("grdIssuedCheques.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdIssuedCheques.Location = New System.Drawing.Point(12, 12)
        Me.grdIssuedCheques.MainView = Me.grdViewIssuedCheques
        Me.grdIssuedCheques.Name = CStr(resources.GetObject("grdIssuedCheques.Name"))
        Me.grdIssuedCheques.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxAccounts2, Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemTextEdit2, Me.RepositoryItemSearchLookUpEditCheckBooks})
        Me.grdIssuedCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdIssuedCheques.Size = New System.Drawing.Size(854, 565)
        Me.grdIssuedCheques.TabIndex = 0
        Me.grdIssuedCheques.UseEmbeddedNavigator = True
        Me.grdIssuedCheques.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewIssuedCheques})
        '
        'grdViewIssuedCheques
        '
        Me.grdViewIssuedCheques.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Font = New System.Drawing.Font(CStr(resources.GetObject("grdViewIssuedCheques.AppearancePrint.FooterPanel.Font")), 9.75!)
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font(CStr(resources.GetObject("grdViewIssuedCheques.AppearancePrint.HeaderPanel.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewIssuedCheques.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.Font = New System.Drawing.Font(CStr(resources.GetObject("grdViewIssuedCheques.AppearancePrint.Row.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewIssuedCheques.AppearancePrint.Row.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdViewIssuedCheques.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colNumber, Me.colAccountID, Me.colChequeDate, Me.colAmount, Me.colVosoolDate, Me.colReturnBackDate, Me.colPayDate, Me.colCostsAmount, Me.colCheckBook, Me.colComment, Me.colCostDate})
        GridFormatRule1.Column = Me.colCostsAmount
        GridFormatRule1.Name = CStr(resources.GetObject("GridFormatRule1.Name"))
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = CStr(resources.GetObject("FormatConditionRuleValue1.Expression"))
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.colCostsAmount
        GridFormatRule2.Name = CStr(resources.GetObject("GridFormatRule2.Name"))
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = CStr(resources.GetObject("FormatConditionRuleValue2.Expression"))
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.colPayDate
        GridFormatRule3.Name = CStr(resources.GetObject("GridFormatRule3.Name"))
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue3.Expression = CStr(resources.GetObject("FormatConditionRuleValue3.Expression"))
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.grdViewIssuedCheques.FormatRules.Add(GridFormatRule1)
        Me.grdViewIssuedCheques.FormatRules.Add(GridFormatRule2)
        Me.grdViewIssuedCheques.FormatRules.Add(GridFormatRule3)
        Me.grdViewIssuedCheques.GridControl = Me.grdIssuedCheques
        Me.grdViewIssuedCheques.GroupPanelText = CStr(resources.GetObject("grdViewIssuedCheques.GroupPanelText"))
        Me.grdViewIssuedCheques.Name = CStr(resources.GetObject("grdViewIssuedCheques.Name"))
        Me.grdViewIssuedCheques.OptionsFind.AlwaysVisible = True
        Me.grdViewIssuedCheques.OptionsFind.FindNullPrompt = CStr(resources.GetObject("grdViewIssuedCheques.OptionsFind.FindNullPrompt"))
        Me.grdViewIssuedCheques.OptionsFind.ShowCloseButton = False
        Me.grdViewIssuedCheques.OptionsPrint.PrintFilterInfo = True
        Me.grdViewIssuedCheques.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdViewIssuedCheques.OptionsView.ColumnAutoWidth = False
        Me.grdViewIssuedCheques.OptionsView.EnableAppearanceEvenRow = True
        Me.grdViewIssuedCheques.OptionsView.EnableAppearanceOddRow = True
        Me.grdViewIssuedCheques.OptionsView.RowAutoHeight = True
        Me.grdViewIssuedCheques.OptionsView.ShowFooter = True
        Me.grdViewIssuedCheques.OptionsView.ShowGroupPanel = False
        Me.grdViewIssuedCheques.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colChequeDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.Caption = CStr(resources.GetObject("colID.Caption"))
        Me.colID.FieldName = CStr(resources.GetObject("colID.FieldName"))
        Me.colID.MaxWidth = 80
        Me.colID.Name = CStr(resources.GetObject("colID.Name"))
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, CStr(resources.GetObject("colID.Summary")), CStr(resources.GetObject("colID.Summary1")))})
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 60
        '
        'colNumber
        '
        Me.colNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNumber.Caption = CStr(resources.GetObject("colNumber.Caption"))
        Me.colNumber.FieldName = CStr(resources.GetObject("colNumber.FieldName"))
        Me.colNumber.MaxWidth = 120
        Me.colNumber.MinWidth = 70
        Me.colNumber.Name = CStr(resources.GetObject("colNumber.Name"))
        Me.colNumber.Visible = True
        Me.colNumber.VisibleIndex = 2
        Me.colNumber.Width = 86
        '
        'colChequeDate
        '
        Me.colChequeDate.AppearanceCell.Options.UseTextOptions = True
        Me.colChequeDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colChequeDate.Caption = CStr(resources.GetObject("colChequeDate.Caption"))
        Me.colChequeDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colChequeDate.FieldName = CStr(resources.GetObject("colChequeDate.FieldName"))
        Me.colChequeDate.MaxWidth = 84
        Me.colChequeDate.MinWidth = 84
        Me.colChequeDate.Name = CStr(resources.GetObject("colChequeDate.Name"))
        Me.colChequeDate.Visible = True
        Me.colChequeDate.VisibleIndex = 3
        Me.colChequeDate.Width = 84
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = CStr(resources.GetObject("RepositoryItemTextEdit1.Mask.EditMask"))
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = CStr(resources.GetObject("RepositoryItemTextEdit1.Name"))
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.Caption = CStr(resources.GetObject("colAmount.Caption"))
        Me.colAmount.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colAmount.FieldName = CStr(resources.GetObject("colAmount.FieldName"))
        Me.colAmount.MaxWidth = 150
        Me.colAmount.MinWidth = 100
        Me.colAmount.Name = CStr(resources.GetObject("colAmount.Name"))
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, CStr(resources.GetObject("colAmount.Summary")), CStr(resources.GetObject("colAmount.Summary1")))})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        Me.colAmount.Width = 131
        '
        'colVosoolDate
        '
        Me.colVosoolDate.AppearanceCell.Options.UseTextOptions = True
        Me.colVosoolDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVosoolDate.Caption = CStr(resources.GetObject("colVosoolDate.Caption"))
        Me.colVosoolDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colVosoolDate.FieldName = CStr(resources.GetObject("colVosoolDate.FieldName"))
        Me.colVosoolDate.MaxWidth = 84
        Me.colVosoolDate.MinWidth = 84
        Me.colVosoolDate.Name = CStr(resources.GetObject("colVosoolDate.Name"))
        Me.colVosoolDate.OptionsColumn.AllowEdit = False
        Me.colVosoolDate.OptionsColumn.AllowFocus = False
        Me.colVosoolDate.OptionsColumn.ReadOnly = True
        Me.colVosoolDate.Visible = True
        Me.colVosoolDate.VisibleIndex = 5
        Me.colVosoolDate.Width = 84
        '
        'colReturnBackDate
        '
        Me.colReturnBackDate.AppearanceCell.Options.UseTextOptions = True
        Me.colReturnBackDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnBackDate.Caption = CStr(resources.GetObject("colReturnBackDate.Caption"))
        Me.colReturnBackDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colReturnBackDate.FieldName = CStr(resources.GetObject("colReturnBackDate.FieldName"))
        Me.colReturnBackDate.MaxWidth = 84
        Me.colReturnBackDate.MinWidth = 84
        Me.colReturnBackDate.Name = CStr(resources.GetObject("colReturnBackDate.Name"))
        Me.colReturnBackDate.OptionsColumn.AllowEdit = False
        Me.colReturnBackDate.OptionsColumn.AllowFocus = False
        Me.colReturnBackDate.OptionsColumn.ReadOnly = True
        Me.colReturnBackDate.Visible = True
        Me.colReturnBackDate.VisibleIndex = 6
        Me.colReturnBackDate.Width = 84
        '
        'colCheckBook
        '
        Me.colCheckBook.Caption = CStr(resources.GetObject("colCheckBook.Caption"))
        Me.colCheckBook.ColumnEdit = Me.RepositoryItemSearchLookUpEditCheckBooks
        Me.colCheckBook.FieldName = CStr(resources.GetObject("colCheckBook.FieldName"))
        Me.colCheckBook.Name = CStr(resources.GetObject("colCheckBook.Name"))
        Me.colCheckBook.Visible = True
        Me.colCheckBook.VisibleIndex = 9
        Me.colCheckBook.Width = 78
        '
        'RepositoryItemSearchLookUpEditCheckBooks
        '
        Me.RepositoryItemSearchLookUpEditCheckBooks.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditCheckBooks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditCheckBooks.DisplayMember = CStr(resources.GetObject("RepositoryItemSearchLookUpEditCheckBooks.DisplayMember"))
        Me.RepositoryItemSearchLookUpEditCheckBooks.Name = CStr(resources.GetObject("RepositoryItemSearchLookUpEditCheckBooks.Name"))
        Me.RepositoryItemSearchLookUpEditCheckBooks.NullText = ""
        Me.RepositoryItemSearchLookUpEditCheckBooks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxAccounts4Checkbooks})
        Me.RepositoryItemSearchLookUpEditCheckBooks.ValueMember = CStr(resources.GetObject("RepositoryItemSearchLookUpEditCheckBooks.ValueMember"))
        Me.RepositoryItemSearchLookUpEditCheckBooks.View = Me.RepositoryItemSearchLookUpEdit2View
        '
        'RepositoryItemImageComboBoxAccounts4Checkbooks
        '
        Me.RepositoryItemImageComboBoxAccounts4Checkbooks.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts4Checkbooks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts4Checkbooks.Name = CStr(resources.GetObject("RepositoryItemImageComboBoxAccounts4Checkbooks.Name"))
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = CStr(resources.GetObject("RepositoryItemSearchLookUpEdit2View.Name"))
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = CStr(resources.GetObject("GridColumn1.Caption"))
        Me.GridColumn1.FieldName = CStr(resources.GetObject("GridColumn1.FieldName"))
        Me.GridColumn1.Name = CStr(resources.GetObject("GridColumn1.Name"))
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = CStr(resources.GetObject("GridColumn4.Caption"))
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts4Checkbooks
        Me.GridColumn4.FieldName = CStr(resources.GetObject("GridColumn4.FieldName"))
        Me.GridColumn4.Name = CStr(resources.GetObject("GridColumn4.Name"))
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = CStr(resources.GetObject("GridColumn5.Caption"))
        Me.GridColumn5.FieldName = CStr(resources.GetObject("GridColumn5.FieldName"))
        Me.GridColumn5.Name = CStr(resources.GetObject("GridColumn5.Name"))
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = CStr(resources.GetObject("GridColumn6.Caption"))
        Me.GridColumn6.FieldName = CStr(resources.GetObject("GridColumn6.FieldName"))
        Me.GridColumn6.Name = CStr(resources.GetObject("GridColumn6.Name"))
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn7.Caption = CStr(resources.GetObject("GridColumn7.Caption"))
        Me.GridColumn7.FieldName = CStr(resources.GetObject("GridColumn7.FieldName"))
        Me.GridColumn7.Name = CStr(resources.GetObject("GridColumn7.Name"))
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn8.Caption = CStr(resources.GetObject("GridColumn8.Caption"))
        Me.GridColumn8.FieldName = CStr(resources.GetObject("GridColumn8.FieldName"))
        Me.GridColumn8.Name = CStr(resources.GetObject("GridColumn8.Name"))
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'colComment
        '
        Me.colComment.Caption = CStr(resources.GetObject("colComment.Caption"))
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colComment.FieldName = CStr(resources.GetObject("colComment.FieldName"))
        Me.colComment.Name = CStr(resources.GetObject("colComment.Name"))
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 10
        Me.colComment.Width = 150
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = CStr(resources.GetObject("RepositoryItemMemoEdit2.Name"))
        '
        'colCostDate
        '
        Me.colCostDate.Caption = CStr(resources.GetObject("colCostDate.Caption"))
        Me.colCostDate.FieldName = CStr(resources.GetObject("colCostDate.FieldName"))
        Me.colCostDate.Name = CStr(resources.GetObject("colCostDate.Name"))
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 581)
        Me.btnClose.Name = CStr(resources.GetObject("btnClose.Name"))
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = CStr(resources.GetObject("btnClose.Text"))
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.tsWithAccountTransfer)
        Me.LayoutControl1.Controls.Add(Me.btnRelatedCosts)
        Me.LayoutControl1.Controls.Add(Me.btnList)
        Me.LayoutControl1.Controls.Add(Me.tsWithNotVosooled)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerVosoolDateTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerVosoolDateFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbVosoolDatePeriod)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPayDateTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPayDateFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPayDatePeriod)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerCheckDateTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerCheckDateFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbCheckDatePeriod)
        Me.LayoutControl1.Controls.Add(Me.btnCheckBooks)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnPrintList)
        Me.LayoutControl1.Controls.Add(Me.btnAdd)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnSetChequePayDate)
        Me.LayoutControl1.Controls.Add(Me.btnPrintCheque)
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.grdIssuedCheques)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = CStr(resources.GetObject("LayoutControl1.Name"))
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1001, 235, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1143, 631)
        Me.LayoutControl1.TabIndex = 110
        Me.LayoutControl1.Text = CStr(resources.GetObject("LayoutControl1.Text"))
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(875, 12)
        Me.cmbAccounts.Name = CStr(resources.GetObject("cmbAccounts.Name"))
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(143, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 111
        '
        'tsWithAccountTransfer
        '
        Me.tsWithAccountTransfer.EditValue = True
        Me.tsWithAccountTransfer.Location = New System.Drawing.Point(875, 340)
        Me.tsWithAccountTransfer.Name = CStr(resources.GetObject("tsWithAccountTransfer.Name"))
        Me.tsWithAccountTransfer.Properties.OffText = CStr(resources.GetObject("tsWithAccountTransfer.Properties.OffText"))
        Me.tsWithAccountTransfer.Properties.OnText = CStr(resources.GetObject("tsWithAccountTransfer.Properties.OnText"))
        Me.tsWithAccountTransfer.Size = New System.Drawing.Size(143, 24)
        Me.tsWithAccountTransfer.StyleController = Me.LayoutControl1
        Me.tsWithAccountTransfer.TabIndex = 111
        '
        'btnRelatedCosts
        '
        Me.btnRelatedCosts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRelatedCosts.Image = CType(resources.GetObject("btnRelatedCosts.Image"), System.Drawing.Image)
        Me.btnRelatedCosts.Location = New System.Drawing.Point(557, 581)
        Me.btnRelatedCosts.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRelatedCosts.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnRelatedCosts.Name = CStr(resources.GetObject("btnRelatedCosts.Name"))
        Me.btnRelatedCosts.Size = New System.Drawing.Size(149, 38)
        Me.btnRelatedCosts.StyleController = Me.LayoutControl1
        Me.btnRelatedCosts.TabIndex = 111
        Me.btnRelatedCosts.Text = CStr(resources.GetObject("btnRelatedCosts.Text"))
        Me.btnRelatedCosts.ToolTip = CStr(resources.GetObject("btnRelatedCosts.ToolTip"))
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(875, 368)
        Me.btnList.Name = CStr(resources.GetObject("btnList.Name"))
        Me.btnList.Size = New System.Drawing.Size(256, 38)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 111
        Me.btnList.Text = CStr(resources.GetObject("btnList.Text"))
        '
        'tsWithNotVosooled
        '
        Me.tsWithNotVosooled.EditValue = True
        Me.tsWithNotVosooled.Location = New System.Drawing.Point(875, 312)
        Me.tsWithNotVosooled.Name = CStr(resources.GetObject("tsWithNotVosooled.Name"))
        Me.tsWithNotVosooled.Properties.OffText = CStr(resources.GetObject("tsWithNotVosooled.Properties.OffText"))
        Me.tsWithNotVosooled.Properties.OnText = CStr(resources.GetObject("tsWithNotVosooled.Properties.OnText"))
        Me.tsWithNotVosooled.Size = New System.Drawing.Size(143, 24)
        Me.tsWithNotVosooled.StyleController = Me.LayoutControl1
        Me.tsWithNotVosooled.TabIndex = 111
        '
        'PersianDatePickerVosoolDateTo
        '
        Me.PersianDatePickerVosoolDateTo.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerVosoolDateTo.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerVosoolDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerVosoolDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerVosoolDateTo.LoadEmpty = False
        Me.PersianDatePickerVosoolDateTo.Location = New System.Drawing.Point(875, 278)
        Me.PersianDatePickerVosoolDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerVosoolDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerVosoolDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerVosoolDateTo.Name = CStr(resources.GetObject("PersianDatePickerVosoolDateTo.Name"))
        Me.PersianDatePickerVosoolDateTo.ReadOnly = False
        Me.PersianDatePickerVosoolDateTo.Serial = CStr(resources.GetObject("PersianDatePickerVosoolDateTo.Serial"))
        Me.PersianDatePickerVosoolDateTo.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerVosoolDateTo.TabIndex = 111
        '
        'PersianDatePickerVosoolDateFrom
        '
        Me.PersianDatePickerVosoolDateFrom.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerVosoolDateFrom.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerVosoolDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerVosoolDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerVosoolDateFrom.LoadEmpty = False
        Me.PersianDatePickerVosoolDateFrom.Location = New System.Drawing.Point(875, 244)
        Me.PersianDatePickerVosoolDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerVosoolDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerVosoolDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerVosoolDateFrom.Name = CStr(resources.GetObject("PersianDatePickerVosoolDateFrom.Name"))
        Me.PersianDatePickerVosoolDateFrom.ReadOnly = False
        Me.PersianDatePickerVosoolDateFrom.Serial = CStr(resources.GetObject("PersianDatePickerVosoolDateFrom.Serial"))
        Me.PersianDatePickerVosoolDateFrom.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerVosoolDateFrom.TabIndex = 111
        '
        'cmbVosoolDatePeriod
        '
        Me.cmbVosoolDatePeriod.EditValue = CStr(resources.GetObject("cmbVosoolDatePeriod.EditValue"))
        Me.cmbVosoolDatePeriod.Location = New System.Drawing.Point(875, 220)
        Me.cmbVosoolDatePeriod.Name = CStr(resources.GetObject("cmbVosoolDatePeriod.Name"))
        Me.cmbVosoolDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVosoolDatePeriod.Properties.DropDownRows = 8
        Me.cmbVosoolDatePeriod.Properties.Items.AddRange(New Object() {CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items1")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items2")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items3")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items4")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items5")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items6")), CStr(resources.GetObject("cmbVosoolDatePeriod.Properties.Items7"))})
        Me.cmbVosoolDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbVosoolDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbVosoolDatePeriod.Size = New System.Drawing.Size(143, 20)
        Me.cmbVosoolDatePeriod.StyleController = Me.LayoutControl1
        Me.cmbVosoolDatePeriod.TabIndex = 111
        '
        'PersianDatePickerPayDateTo
        '
        Me.PersianDatePickerPayDateTo.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerPayDateTo.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerPayDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerPayDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerPayDateTo.LoadEmpty = False
        Me.PersianDatePickerPayDateTo.Location = New System.Drawing.Point(875, 186)
        Me.PersianDatePickerPayDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPayDateTo.Name = CStr(resources.GetObject("PersianDatePickerPayDateTo.Name"))
        Me.PersianDatePickerPayDateTo.ReadOnly = False
        Me.PersianDatePickerPayDateTo.Serial = CStr(resources.GetObject("PersianDatePickerPayDateTo.Serial"))
        Me.PersianDatePickerPayDateTo.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerPayDateTo.TabIndex = 111
        '
        'PersianDatePickerPayDateFrom
        '
        Me.PersianDatePickerPayDateFrom.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerPayDateFrom.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerPayDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerPayDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerPayDateFrom.LoadEmpty = False
        Me.PersianDatePickerPayDateFrom.Location = New System.Drawing.Point(875, 152)
        Me.PersianDatePickerPayDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPayDateFrom.Name = CStr(resources.GetObject("PersianDatePickerPayDateFrom.Name"))
        Me.PersianDatePickerPayDateFrom.ReadOnly = False
        Me.PersianDatePickerPayDateFrom.Serial = CStr(resources.GetObject("PersianDatePickerPayDateFrom.Serial"))
        Me.PersianDatePickerPayDateFrom.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerPayDateFrom.TabIndex = 111
        '
        'cmbPayDatePeriod
        '
        Me.cmbPayDatePeriod.EditValue = CStr(resources.GetObject("cmbPayDatePeriod.EditValue"))
        Me.cmbPayDatePeriod.Location = New System.Drawing.Point(875, 128)
        Me.cmbPayDatePeriod.Name = CStr(resources.GetObject("cmbPayDatePeriod.Name"))
        Me.cmbPayDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayDatePeriod.Properties.DropDownRows = 8
        Me.cmbPayDatePeriod.Properties.Items.AddRange(New Object() {CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items1")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items2")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items3")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items4")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items5")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items6")), CStr(resources.GetObject("cmbPayDatePeriod.Properties.Items7"))})
        Me.cmbPayDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPayDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPayDatePeriod.Size = New System.Drawing.Size(143, 20)
        Me.cmbPayDatePeriod.StyleController = Me.LayoutControl1
        Me.cmbPayDatePeriod.TabIndex = 111
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(875, 475)
        Me.btnSaveChanges.Name = CStr(resources.GetObject("btnSaveChanges.Name"))
        Me.btnSaveChanges.Size = New System.Drawing.Size(256, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 116
        Me.btnSaveChanges.Text = CStr(resources.GetObject("btnSaveChanges.Text"))
        '
        'PersianDatePickerCheckDateTo
        '
        Me.PersianDatePickerCheckDateTo.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerCheckDateTo.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerCheckDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerCheckDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerCheckDateTo.LoadEmpty = False
        Me.PersianDatePickerCheckDateTo.Location = New System.Drawing.Point(875, 94)
        Me.PersianDatePickerCheckDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCheckDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCheckDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerCheckDateTo.Name = CStr(resources.GetObject("PersianDatePickerCheckDateTo.Name"))
        Me.PersianDatePickerCheckDateTo.ReadOnly = False
        Me.PersianDatePickerCheckDateTo.Serial = CStr(resources.GetObject("PersianDatePickerCheckDateTo.Serial"))
        Me.PersianDatePickerCheckDateTo.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerCheckDateTo.TabIndex = 115
        '
        'PersianDatePickerCheckDateFrom
        '
        Me.PersianDatePickerCheckDateFrom.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("PersianDatePickerCheckDateFrom.Appearance.Font")), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerCheckDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerCheckDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerCheckDateFrom.LoadEmpty = False
        Me.PersianDatePickerCheckDateFrom.Location = New System.Drawing.Point(875, 60)
        Me.PersianDatePickerCheckDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCheckDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCheckDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerCheckDateFrom.Name = CStr(resources.GetObject("PersianDatePickerCheckDateFrom.Name"))
        Me.PersianDatePickerCheckDateFrom.ReadOnly = False
        Me.PersianDatePickerCheckDateFrom.Serial = CStr(resources.GetObject("PersianDatePickerCheckDateFrom.Serial"))
        Me.PersianDatePickerCheckDateFrom.Size = New System.Drawing.Size(143, 30)
        Me.PersianDatePickerCheckDateFrom.TabIndex = 115
        '
        'cmbCheckDatePeriod
        '
        Me.cmbCheckDatePeriod.EditValue = CStr(resources.GetObject("cmbCheckDatePeriod.EditValue"))
        Me.cmbCheckDatePeriod.Location = New System.Drawing.Point(875, 36)
        Me.cmbCheckDatePeriod.Name = CStr(resources.GetObject("cmbCheckDatePeriod.Name"))
        Me.cmbCheckDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCheckDatePeriod.Properties.DropDownRows = 8
        Me.cmbCheckDatePeriod.Properties.Items.AddRange(New Object() {CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items1")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items2")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items3")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items4")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items5")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items6")), CStr(resources.GetObject("cmbCheckDatePeriod.Properties.Items7"))})
        Me.cmbCheckDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCheckDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCheckDatePeriod.Size = New System.Drawing.Size(143, 20)
        Me.cmbCheckDatePeriod.StyleController = Me.LayoutControl1
        Me.cmbCheckDatePeriod.TabIndex = 115
        '
        'btnCheckBooks
        '
        Me.btnCheckBooks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCheckBooks.Image = CType(resources.GetObject("btnCheckBooks.Image"), System.Drawing.Image)
        Me.btnCheckBooks.Location = New System.Drawing.Point(875, 517)
        Me.btnCheckBooks.Name = CStr(resources.GetObject("btnCheckBooks.Name"))
        Me.btnCheckBooks.Size = New System.Drawing.Size(256, 38)
        Me.btnCheckBooks.StyleController = Me.LayoutControl1
        Me.btnCheckBooks.TabIndex = 115
        Me.btnCheckBooks.Text = CStr(resources.GetObject("btnCheckBooks.Text"))
        '
        'btnPrintList
        '
        Me.btnPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintList.Image = CType(resources.GetObject("btnPrintList.Image"), System.Drawing.Image)
        Me.btnPrintList.Location = New System.Drawing.Point(875, 581)
        Me.btnPrintList.Name = CStr(resources.GetObject("btnPrintList.Name"))
        Me.btnPrintList.Size = New System.Drawing.Size(256, 38)
        Me.btnPrintList.StyleController = Me.LayoutControl1
        Me.btnPrintList.TabIndex = 115
        Me.btnPrintList.Text = CStr(resources.GetObject("btnPrintList.Text"))
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(875, 433)
        Me.btnAdd.Name = CStr(resources.GetObject("btnAdd.Name"))
        Me.btnAdd.Size = New System.Drawing.Size(256, 38)
        Me.btnAdd.StyleController = Me.LayoutControl1
        Me.btnAdd.TabIndex = 111
        Me.btnAdd.Text = CStr(resources.GetObject("btnAdd.Text"))
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(220, 581)
        Me.btnCancel.Name = CStr(resources.GetObject("btnCancel.Name"))
        Me.btnCancel.Size = New System.Drawing.Size(120, 38)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 95
        Me.btnCancel.Text = CStr(resources.GetObject("btnCancel.Text"))
        Me.btnCancel.ToolTip = CStr(resources.GetObject("btnCancel.ToolTip"))
        '
        'btnSetChequePayDate
        '
        Me.btnSetChequePayDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetChequePayDate.Image = CType(resources.GetObject("btnSetChequePayDate.Image"), System.Drawing.Image)
        Me.btnSetChequePayDate.Location = New System.Drawing.Point(710, 581)
        Me.btnSetChequePayDate.Name = CStr(resources.GetObject("btnSetChequePayDate.Name"))
        Me.btnSetChequePayDate.Size = New System.Drawing.Size(156, 38)
        Me.btnSetChequePayDate.StyleController = Me.LayoutControl1
        Me.btnSetChequePayDate.TabIndex = 100
        Me.btnSetChequePayDate.Text = CStr(resources.GetObject("btnSetChequePayDate.Text"))
        '
        'btnPrintCheque
        '
        Me.btnPrintCheque.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintCheque.Image = CType(resources.GetObject("btnPrintCheque.Image"), System.Drawing.Image)
        Me.btnPrintCheque.Location = New System.Drawing.Point(344, 581)
        Me.btnPrintCheque.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintCheque.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnPrintCheque.Name = CStr(resources.GetObject("btnPrintCheque.Name"))
        Me.btnPrintCheque.Size = New System.Drawing.Size(96, 38)
        Me.btnPrintCheque.StyleController = Me.LayoutControl1
        Me.btnPrintCheque.TabIndex = 94
        Me.btnPrintCheque.Text = CStr(resources.GetObject("btnPrintCheque.Text"))
        Me.btnPrintCheque.ToolTip = CStr(resources.GetObject("btnPrintCheque.ToolTip"))
        '
        'btnDocuments
        '
        Me.btnDocuments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(444, 581)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = CStr(resources.GetObject("btnDocuments.Name"))
        Me.btnDocuments.Size = New System.Drawing.Size(109, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 93
        Me.btnDocuments.Text = CStr(resources.GetObject("btnDocuments.Text"))
        Me.btnDocuments.ToolTip = CStr(resources.GetObject("btnDocuments.ToolTip"))
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.SplitterItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2, Me.SimpleSeparator1, Me.EmptySpaceItem1, Me.LayoutControlItem9, Me.lciCheckDateFrom, Me.LayoutControlItem6, Me.lciCheckDateTo, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.lciPayDateFrom, Me.lciPayDateTo, Me.LayoutControlItem13, Me.lciVosoolDateFrom, Me.lciVosoolDateTo, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem10, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = CStr(resources.GetObject("LayoutControlGroup1.Name"))
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1143, 631)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdIssuedCheques
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = CStr(resources.GetObject("LayoutControlItem1.Name"))
        Me.LayoutControlItem1.Size = New System.Drawing.Size(858, 569)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.Location = New System.Drawing.Point(858, 0)
        Me.SplitterItem1.Name = CStr(resources.GetObject("SplitterItem1.Name"))
        Me.SplitterItem1.Size = New System.Drawing.Size(5, 611)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnSetChequePayDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(698, 569)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(170, 42)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(160, 42)
        Me.LayoutControlItem2.Name = CStr(resources.GetObject("LayoutControlItem2.Name"))
        Me.LayoutControlItem2.Size = New System.Drawing.Size(160, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnDocuments
        Me.LayoutControlItem3.Location = New System.Drawing.Point(432, 569)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(130, 42)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(113, 42)
        Me.LayoutControlItem3.Name = CStr(resources.GetObject("LayoutControlItem3.Name"))
        Me.LayoutControlItem3.Size = New System.Drawing.Size(113, 42)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnPrintCheque
        Me.LayoutControlItem4.Location = New System.Drawing.Point(332, 569)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem4.Name = CStr(resources.GetObject("LayoutControlItem4.Name"))
        Me.LayoutControlItem4.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnCancel
        Me.LayoutControlItem5.Location = New System.Drawing.Point(208, 569)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(140, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(124, 42)
        Me.LayoutControlItem5.Name = CStr(resources.GetObject("LayoutControlItem5.Name"))
        Me.LayoutControlItem5.Size = New System.Drawing.Size(124, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnPrintList
        Me.LayoutControlItem7.Location = New System.Drawing.Point(863, 569)
        Me.LayoutControlItem7.Name = CStr(resources.GetObject("LayoutControlItem7.Name"))
        Me.LayoutControlItem7.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnClose
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 569)
        Me.LayoutControlItem8.Name = CStr(resources.GetObject("LayoutControlItem8.Name"))
        Me.LayoutControlItem8.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(85, 569)
        Me.EmptySpaceItem2.Name = CStr(resources.GetObject("EmptySpaceItem2.Name"))
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(123, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(863, 398)
        Me.SimpleSeparator1.Name = CStr(resources.GetObject("SimpleSeparator1.Name"))
        Me.SimpleSeparator1.Size = New System.Drawing.Size(260, 2)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(863, 547)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(260, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(260, 10)
        Me.EmptySpaceItem1.Name = CStr(resources.GetObject("EmptySpaceItem1.Name"))
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(260, 22)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnCheckBooks
        Me.LayoutControlItem9.Location = New System.Drawing.Point(863, 505)
        Me.LayoutControlItem9.Name = CStr(resources.GetObject("LayoutControlItem9.Name"))
        Me.LayoutControlItem9.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'lciCheckDateFrom
        '
        Me.lciCheckDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckDateFrom.Control = Me.PersianDatePickerCheckDateFrom
        Me.lciCheckDateFrom.Location = New System.Drawing.Point(863, 48)
        Me.lciCheckDateFrom.Name = CStr(resources.GetObject("lciCheckDateFrom.Name"))
        Me.lciCheckDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciCheckDateFrom.Text = CStr(resources.GetObject("lciCheckDateFrom.Text"))
        Me.lciCheckDateFrom.TextSize = New System.Drawing.Size(110, 13)
        Me.lciCheckDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnAdd
        Me.LayoutControlItem6.Location = New System.Drawing.Point(863, 421)
        Me.LayoutControlItem6.Name = CStr(resources.GetObject("LayoutControlItem6.Name"))
        Me.LayoutControlItem6.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lciCheckDateTo
        '
        Me.lciCheckDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckDateTo.Control = Me.PersianDatePickerCheckDateTo
        Me.lciCheckDateTo.Location = New System.Drawing.Point(863, 82)
        Me.lciCheckDateTo.Name = CStr(resources.GetObject("lciCheckDateTo.Name"))
        Me.lciCheckDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciCheckDateTo.Text = CStr(resources.GetObject("lciCheckDateTo.Text"))
        Me.lciCheckDateTo.TextSize = New System.Drawing.Size(110, 13)
        Me.lciCheckDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnSaveChanges
        Me.LayoutControlItem11.Location = New System.Drawing.Point(863, 463)
        Me.LayoutControlItem11.Name = CStr(resources.GetObject("LayoutControlItem11.Name"))
        Me.LayoutControlItem11.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.cmbPayDatePeriod
        Me.LayoutControlItem12.Location = New System.Drawing.Point(863, 116)
        Me.LayoutControlItem12.Name = CStr(resources.GetObject("LayoutControlItem12.Name"))
        Me.LayoutControlItem12.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem12.Text = CStr(resources.GetObject("LayoutControlItem12.Text"))
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(110, 13)
        '
        'lciPayDateFrom
        '
        Me.lciPayDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPayDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPayDateFrom.Control = Me.PersianDatePickerPayDateFrom
        Me.lciPayDateFrom.Location = New System.Drawing.Point(863, 140)
        Me.lciPayDateFrom.Name = CStr(resources.GetObject("lciPayDateFrom.Name"))
        Me.lciPayDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciPayDateFrom.Text = CStr(resources.GetObject("lciPayDateFrom.Text"))
        Me.lciPayDateFrom.TextSize = New System.Drawing.Size(110, 13)
        Me.lciPayDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPayDateTo
        '
        Me.lciPayDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPayDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPayDateTo.Control = Me.PersianDatePickerPayDateTo
        Me.lciPayDateTo.Location = New System.Drawing.Point(863, 174)
        Me.lciPayDateTo.Name = CStr(resources.GetObject("lciPayDateTo.Name"))
        Me.lciPayDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciPayDateTo.Text = CStr(resources.GetObject("lciPayDateTo.Text"))
        Me.lciPayDateTo.TextSize = New System.Drawing.Size(110, 13)
        Me.lciPayDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.cmbVosoolDatePeriod
        Me.LayoutControlItem13.Location = New System.Drawing.Point(863, 208)
        Me.LayoutControlItem13.Name = CStr(resources.GetObject("LayoutControlItem13.Name"))
        Me.LayoutControlItem13.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem13.Text = CStr(resources.GetObject("LayoutControlItem13.Text"))
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(110, 13)
        '
        'lciVosoolDateFrom
        '
        Me.lciVosoolDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciVosoolDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciVosoolDateFrom.Control = Me.PersianDatePickerVosoolDateFrom
        Me.lciVosoolDateFrom.Location = New System.Drawing.Point(863, 232)
        Me.lciVosoolDateFrom.Name = CStr(resources.GetObject("lciVosoolDateFrom.Name"))
        Me.lciVosoolDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciVosoolDateFrom.Text = CStr(resources.GetObject("lciVosoolDateFrom.Text"))
        Me.lciVosoolDateFrom.TextSize = New System.Drawing.Size(110, 13)
        Me.lciVosoolDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciVosoolDateTo
        '
        Me.lciVosoolDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciVosoolDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciVosoolDateTo.Control = Me.PersianDatePickerVosoolDateTo
        Me.lciVosoolDateTo.Location = New System.Drawing.Point(863, 266)
        Me.lciVosoolDateTo.Name = CStr(resources.GetObject("lciVosoolDateTo.Name"))
        Me.lciVosoolDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciVosoolDateTo.Text = CStr(resources.GetObject("lciVosoolDateTo.Text"))
        Me.lciVosoolDateTo.TextSize = New System.Drawing.Size(110, 13)
        Me.lciVosoolDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsWithNotVosooled
        Me.LayoutControlItem14.Location = New System.Drawing.Point(863, 300)
        Me.LayoutControlItem14.Name = CStr(resources.GetObject("LayoutControlItem14.Name"))
        Me.LayoutControlItem14.Size = New System.Drawing.Size(260, 28)
        Me.LayoutControlItem14.Text = CStr(resources.GetObject("LayoutControlItem14.Text"))
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnList
        Me.LayoutControlItem15.Location = New System.Drawing.Point(863, 356)
        Me.LayoutControlItem15.Name = CStr(resources.GetObject("LayoutControlItem15.Name"))
        Me.LayoutControlItem15.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnRelatedCosts
        Me.LayoutControlItem16.Location = New System.Drawing.Point(545, 569)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(170, 42)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem16.Name = CStr(resources.GetObject("LayoutControlItem16.Name"))
        Me.LayoutControlItem16.Size = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.cmbCheckDatePeriod
        Me.LayoutControlItem10.Location = New System.Drawing.Point(863, 24)
        Me.LayoutControlItem10.Name = CStr(resources.GetObject("LayoutControlItem10.Name"))
        Me.LayoutControlItem10.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem10.Text = CStr(resources.GetObject("LayoutControlItem10.Text"))
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.tsWithAccountTransfer
        Me.LayoutControlItem17.Location = New System.Drawing.Point(863, 328)
        Me.LayoutControlItem17.Name = CStr(resources.GetObject("LayoutControlItem17.Name"))
        Me.LayoutControlItem17.Size = New System.Drawing.Size(260, 28)
        Me.LayoutControlItem17.Text = CStr(resources.GetObject("LayoutControlItem17.Text"))
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem18.Control = Me.cmbAccounts
        Me.LayoutControlItem18.Location = New System.Drawing.Point(863, 0)
        Me.LayoutControlItem18.Name = CStr(resources.GetObject("LayoutControlItem18.Name"))
        Me.LayoutControlItem18.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem18.Text = CStr(resources.GetObject("LayoutControlItem18.Text"))
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(110, 13)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(94, 188)
        Me.FlyoutPanel1.Name = CStr(resources.GetObject("FlyoutPanel1.Name"))
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(554, 41)
        Me.FlyoutPanel1.TabIndex = 105
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font(CStr(resources.GetObject("lblMessage.Appearance.Font")), 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = CStr(resources.GetObject("lblMessage.Name"))
        Me.lblMessage.Size = New System.Drawing.Size(554, 41)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = CStr(resources.GetObject("lblMessage.Text"))
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(863, 400)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(0, 21)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(10, 21)
        Me.EmptySpaceItem3.Name = CStr(resources.GetObject("EmptySpaceItem3.Name"))
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(260, 21)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'optIssuedCheques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1143, 631)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 396)
        Me.Name = CStr(resources.GetObject("$this.Name"))
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = CStr(resources.GetObject("$this.Text"))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditCheckBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts4Checkbooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithAccountTransfer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithNotVosooled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVosoolDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCheckDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciVosoolDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciVosoolDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
