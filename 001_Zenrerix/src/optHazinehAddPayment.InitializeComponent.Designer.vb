Partial Class optHazinehAddPayment
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CompareAgainstControlValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule = New DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehAddPayment))
        Me.CalcEditRemain = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkUseTahator = New DevExpress.XtraEditors.CheckEdit()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.slueAccTransfers = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemImageComboBoxSrcAccount = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.slueRecMoneys = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpMoneySource = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerPayDate = New PersianDatePicker.PersianDatePicker()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditExpenseComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.CalcEditPaidAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.MemoExEditPaymentComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.SearchLookUpEditCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerCostDate = New PersianDatePicker.PersianDatePicker()
        Me.txtGroupUsage = New DevExpress.XtraEditors.TextEdit()
        Me.PersianDatePickerCostStartPeriod = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerCostEndPeriod = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgPayDetail = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneys = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccTransfers = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneyTip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgExpense = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsCheckMojodi = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMojodiAfter = New DevExpress.XtraEditors.LabelControl()
        Me.ContractorSelector1 = New Zenrerix.ContractorSelector()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.CalcEditRemain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditPaymentComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPayDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsCheckMojodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CalcEditRemain
        '
        Me.CalcEditRemain.Location = New System.Drawing.Point(5, 129)
        Me.CalcEditRemain.Name = "CalcEditRemain"
        Me.CalcEditRemain.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditRemain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditRemain.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditRemain.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditRemain.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditRemain.Properties.Mask.EditMask = "n0"
        Me.CalcEditRemain.Properties.MaxLength = 10
        Me.CalcEditRemain.Properties.ReadOnly = True
        Me.CalcEditRemain.Size = New System.Drawing.Size(208, 20)
        Me.CalcEditRemain.StyleController = Me.LayoutControl2
        Me.CalcEditRemain.TabIndex = 4
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.ContractorSelector1)
        Me.LayoutControl2.Controls.Add(Me.chkUseTahator)
        Me.LayoutControl2.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl2.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.slueAccTransfers)
        Me.LayoutControl2.Controls.Add(Me.slueRecMoneys)
        Me.LayoutControl2.Controls.Add(Me.rdrgrpMoneySource)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerPayDate)
        Me.LayoutControl2.Controls.Add(Me.CalcEditRemain)
        Me.LayoutControl2.Controls.Add(Me.btnInsert)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditExpenseComment)
        Me.LayoutControl2.Controls.Add(Me.CalcEditPaidAmount)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditPaymentComment)
        Me.LayoutControl2.Controls.Add(Me.txtRefNo)
        Me.LayoutControl2.Controls.Add(Me.SearchLookUpEditCheques)
        Me.LayoutControl2.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl2.Controls.Add(Me.btnCancel)
        Me.LayoutControl2.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCostDate)
        Me.LayoutControl2.Controls.Add(Me.txtGroupUsage)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCostStartPeriod)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCostEndPeriod)
        Me.LayoutControl2.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(554, 303, 394, 371)
        Me.LayoutControl2.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup4
        Me.LayoutControl2.Size = New System.Drawing.Size(863, 517)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'chkUseTahator
        '
        Me.chkUseTahator.Location = New System.Drawing.Point(5, 343)
        Me.chkUseTahator.Name = "chkUseTahator"
        Me.chkUseTahator.Properties.Caption = " استفاده از سرفصل تهاتر"
        Me.chkUseTahator.Size = New System.Drawing.Size(406, 19)
        Me.chkUseTahator.StyleController = Me.LayoutControl2
        Me.chkUseTahator.TabIndex = 96
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(621, 428)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(210, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl2
        Me.CalcEditKarmozd.TabIndex = 92
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = True
        Me.CostKindSelector1.CanManage = True
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(5, 31)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = True
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(750, 28)
        Me.CostKindSelector1.TabIndex = 96
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(562, 97)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = True
        Me.GroupSelector1.Size = New System.Drawing.Size(193, 28)
        Me.GroupSelector1.TabIndex = 95
        '
        'slueAccTransfers
        '
        Me.slueAccTransfers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueAccTransfers.Location = New System.Drawing.Point(5, 368)
        Me.slueAccTransfers.Name = "slueAccTransfers"
        Me.slueAccTransfers.Properties.ActionButtonIndex = 1
        Me.slueAccTransfers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.slueAccTransfers.Properties.DisplayMember = "Date"
        Me.slueAccTransfers.Properties.NullText = ""
        Me.slueAccTransfers.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxSrcAccount})
        Me.slueAccTransfers.Properties.ShowClearButton = False
        Me.slueAccTransfers.Properties.ValueMember = "ID"
        Me.slueAccTransfers.Properties.View = Me.GridView4
        Me.slueAccTransfers.Size = New System.Drawing.Size(406, 20)
        Me.slueAccTransfers.StyleController = Me.LayoutControl2
        Me.slueAccTransfers.TabIndex = 92
        '
        'RepositoryItemImageComboBoxSrcAccount
        '
        Me.RepositoryItemImageComboBoxSrcAccount.AutoHeight = False
        Me.RepositoryItemImageComboBoxSrcAccount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemImageComboBoxSrcAccount.Name = "RepositoryItemImageComboBoxSrcAccount"
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.colSourceAccount, Me.colAmount, Me.colDate})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsFind.AlwaysVisible = True
        Me.GridView4.OptionsFind.FindNullPrompt = "..."
        Me.GridView4.OptionsFind.ShowCloseButton = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "کد"
        Me.GridColumn6.FieldName = "Date"
        Me.GridColumn6.MaxWidth = 50
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 50
        '
        'colSourceAccount
        '
        Me.colSourceAccount.AppearanceCell.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSourceAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSourceAccount.Caption = "حساب بانکی"
        Me.colSourceAccount.ColumnEdit = Me.RepositoryItemImageComboBoxSrcAccount
        Me.colSourceAccount.FieldName = "IntAccountID"
        Me.colSourceAccount.Name = "colSourceAccount"
        Me.colSourceAccount.Visible = True
        Me.colSourceAccount.VisibleIndex = 1
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        '
        'colDate
        '
        Me.colDate.Caption = "تاریخ"
        Me.colDate.FieldName = "TransferDate"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 3
        '
        'slueRecMoneys
        '
        Me.slueRecMoneys.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueRecMoneys.Location = New System.Drawing.Point(5, 318)
        Me.slueRecMoneys.Name = "slueRecMoneys"
        Me.slueRecMoneys.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.slueRecMoneys.Properties.DisplayMember = "ResidNo"
        Me.slueRecMoneys.Properties.NullText = ""
        Me.slueRecMoneys.Properties.ShowClearButton = False
        Me.slueRecMoneys.Properties.ValueMember = "ID"
        Me.slueRecMoneys.Properties.View = Me.GridView5
        Me.slueRecMoneys.Size = New System.Drawing.Size(406, 20)
        Me.slueRecMoneys.StyleController = Me.LayoutControl2
        Me.slueRecMoneys.TabIndex = 94
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeID, Me.colResidNo, Me.colPayer, Me.colMoney, Me.colRecDate, Me.colPayKind, Me.colComment})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsFind.AlwaysVisible = True
        Me.GridView5.OptionsFind.FindNullPrompt = "..."
        Me.GridView5.OptionsFind.ShowCloseButton = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResidNo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colChequeID
        '
        Me.colChequeID.FieldName = "Date"
        Me.colChequeID.Name = "colChequeID"
        '
        'colResidNo
        '
        Me.colResidNo.Caption = "شماره رسید"
        Me.colResidNo.FieldName = "ResidNo"
        Me.colResidNo.MinWidth = 50
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 0
        '
        'colPayer
        '
        Me.colPayer.Caption = "پرداخت کننده"
        Me.colPayer.FieldName = "RecMoneyPayer"
        Me.colPayer.MinWidth = 120
        Me.colPayer.Name = "colPayer"
        Me.colPayer.Visible = True
        Me.colPayer.VisibleIndex = 1
        Me.colPayer.Width = 120
        '
        'colMoney
        '
        Me.colMoney.AppearanceCell.Options.UseTextOptions = True
        Me.colMoney.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMoney.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoney.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoney.Caption = "مبلغ"
        Me.colMoney.DisplayFormat.FormatString = "n0"
        Me.colMoney.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMoney.FieldName = "Amount"
        Me.colMoney.MinWidth = 90
        Me.colMoney.Name = "colMoney"
        Me.colMoney.Visible = True
        Me.colMoney.VisibleIndex = 2
        Me.colMoney.Width = 90
        '
        'colRecDate
        '
        Me.colRecDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRecDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colRecDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecDate.Caption = "تاریخ"
        Me.colRecDate.FieldName = "ShamsiRecMoneyDate"
        Me.colRecDate.MaxWidth = 91
        Me.colRecDate.MinWidth = 91
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 3
        Me.colRecDate.Width = 91
        '
        'colPayKind
        '
        Me.colPayKind.Caption = "نوع پرداخت"
        Me.colPayKind.FieldName = "PayKindTitle"
        Me.colPayKind.MinWidth = 80
        Me.colPayKind.Name = "colPayKind"
        Me.colPayKind.Visible = True
        Me.colPayKind.VisibleIndex = 4
        Me.colPayKind.Width = 80
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.FieldName = "Comment"
        Me.colComment.MinWidth = 80
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 80
        '
        'rdrgrpMoneySource
        '
        Me.rdrgrpMoneySource.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpMoneySource.EditValue = CType(1, Byte)
        Me.rdrgrpMoneySource.Location = New System.Drawing.Point(518, 318)
        Me.rdrgrpMoneySource.Name = "rdrgrpMoneySource"
        Me.rdrgrpMoneySource.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpMoneySource.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpMoneySource.Properties.Columns = 1
        Me.rdrgrpMoneySource.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "استفاده از وجه رسید"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "استفاده از وجه رسید های خرد شده و تهاتر"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "استفاده از وجه ازمانده حساب های بانکی")})
        Me.rdrgrpMoneySource.Size = New System.Drawing.Size(237, 71)
        Me.rdrgrpMoneySource.StyleController = Me.LayoutControl2
        Me.rdrgrpMoneySource.TabIndex = 92
        '
        'PersianDatePickerPayDate
        '
        Me.PersianDatePickerPayDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerPayDate.EnterMoveNextControl = False
        Me.PersianDatePickerPayDate.LoadEmpty = False
        Me.PersianDatePickerPayDate.Location = New System.Drawing.Point(5, 224)
        Me.PersianDatePickerPayDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerPayDate.Name = "PersianDatePickerPayDate"
        Me.PersianDatePickerPayDate.ReadOnly = False
        Me.PersianDatePickerPayDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPayDate.Serial = "1"
        Me.PersianDatePickerPayDate.Size = New System.Drawing.Size(210, 30)
        Me.PersianDatePickerPayDate.TabIndex = 4
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Location = New System.Drawing.Point(622, 491)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(237, 22)
        Me.btnInsert.StyleController = Me.LayoutControl2
        Me.btnInsert.TabIndex = 7
        Me.btnInsert.Text = "درج پرداختی جدید"
        '
        'MemoExEditExpenseComment
        '
        Me.MemoExEditExpenseComment.Location = New System.Drawing.Point(5, 97)
        Me.MemoExEditExpenseComment.Name = "MemoExEditExpenseComment"
        Me.MemoExEditExpenseComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.MemoExEditExpenseComment.Properties.ReadOnly = True
        Me.MemoExEditExpenseComment.Properties.ShowIcon = False
        Me.MemoExEditExpenseComment.Size = New System.Drawing.Size(208, 20)
        Me.MemoExEditExpenseComment.StyleController = Me.LayoutControl2
        Me.MemoExEditExpenseComment.TabIndex = 84
        '
        'CalcEditPaidAmount
        '
        Me.CalcEditPaidAmount.Location = New System.Drawing.Point(322, 224)
        Me.CalcEditPaidAmount.Name = "CalcEditPaidAmount"
        Me.CalcEditPaidAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaidAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaidAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditPaidAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditPaidAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaidAmount.Properties.MaxLength = 15
        Me.CalcEditPaidAmount.Size = New System.Drawing.Size(433, 20)
        Me.CalcEditPaidAmount.StyleController = Me.LayoutControl2
        Me.CalcEditPaidAmount.TabIndex = 3
        CompareAgainstControlValidationRule1.CompareControlOperator = DevExpress.XtraEditors.DXErrorProvider.CompareControlOperator.LessOrEqual
        CompareAgainstControlValidationRule1.Control = Me.CalcEditRemain
        CompareAgainstControlValidationRule1.ErrorText = "مبلغ پرداختی نباید از مبلغ قابل پرداخت بیشتر باشد "
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditPaidAmount, CompareAgainstControlValidationRule1)
        '
        'MemoExEditPaymentComment
        '
        Me.MemoExEditPaymentComment.Location = New System.Drawing.Point(5, 293)
        Me.MemoExEditPaymentComment.Name = "MemoExEditPaymentComment"
        Me.MemoExEditPaymentComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.MemoExEditPaymentComment.Properties.ShowIcon = False
        Me.MemoExEditPaymentComment.Size = New System.Drawing.Size(210, 20)
        Me.MemoExEditPaymentComment.StyleController = Me.LayoutControl2
        Me.MemoExEditPaymentComment.TabIndex = 83
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(622, 293)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(133, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl2
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'SearchLookUpEditCheques
        '
        Me.SearchLookUpEditCheques.Enabled = False
        Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(322, 293)
        Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
        Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchLookUpEditCheques.Properties.DisplayMember = "Shobe"
        Me.SearchLookUpEditCheques.Properties.NullText = ""
        Me.SearchLookUpEditCheques.Properties.ShowClearButton = False
        Me.SearchLookUpEditCheques.Properties.ValueMember = "ID"
        Me.SearchLookUpEditCheques.Properties.View = Me.GridView1
        Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(193, 20)
        Me.SearchLookUpEditCheques.StyleController = Me.LayoutControl2
        Me.SearchLookUpEditCheques.TabIndex = 82
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colOwner, Me.colTenant})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "Date"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "شماره چک"
        Me.GridColumn2.FieldName = "Shobe"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'colOwner
        '
        Me.colOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwner.Caption = "بانک"
        Me.colOwner.FieldName = "Owner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 1
        '
        'colTenant
        '
        Me.colTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTenant.Caption = "مبلغ چک"
        Me.colTenant.DisplayFormat.FormatString = "n0"
        Me.colTenant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTenant.FieldName = "Amount"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(5, 258)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "چکی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "انتقال از نقدۀ حساب های بانکی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "تهاتر با رسید شخصی")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(510, 31)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl2
        Me.rdrgrpPayKind.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(4, 491)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(184, 22)
        Me.btnCancel.StyleController = Me.LayoutControl2
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "خروج"
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Location = New System.Drawing.Point(320, 129)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditCostValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCostValue.Properties.MaxLength = 10
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(435, 20)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl2
        Me.CalcEditCostValue.TabIndex = 1
        '
        'PersianDatePickerCostDate
        '
        Me.PersianDatePickerCostDate.EnterMoveNextControl = False
        Me.PersianDatePickerCostDate.LoadEmpty = False
        Me.PersianDatePickerCostDate.Location = New System.Drawing.Point(562, 63)
        Me.PersianDatePickerCostDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostDate.Name = "PersianDatePickerCostDate"
        Me.PersianDatePickerCostDate.ReadOnly = True
        Me.PersianDatePickerCostDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostDate.Serial = "1"
        Me.PersianDatePickerCostDate.Size = New System.Drawing.Size(193, 30)
        Me.PersianDatePickerCostDate.TabIndex = 2
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupUsage.EditValue = ""
        Me.txtGroupUsage.Location = New System.Drawing.Point(320, 97)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Properties.Mask.EditMask = "[0-9][0-9]/[0-9][0-9]/[0-9][0-9][0-9][0-9]"
        Me.txtGroupUsage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtGroupUsage.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroupUsage.Properties.ReadOnly = True
        Me.txtGroupUsage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroupUsage.Size = New System.Drawing.Size(135, 20)
        Me.txtGroupUsage.StyleController = Me.LayoutControl2
        Me.txtGroupUsage.TabIndex = 39
        '
        'PersianDatePickerCostStartPeriod
        '
        Me.PersianDatePickerCostStartPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostStartPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostStartPeriod.LoadEmpty = True
        Me.PersianDatePickerCostStartPeriod.Location = New System.Drawing.Point(320, 63)
        Me.PersianDatePickerCostStartPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostStartPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostStartPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostStartPeriod.Name = "PersianDatePickerCostStartPeriod"
        Me.PersianDatePickerCostStartPeriod.ReadOnly = True
        Me.PersianDatePickerCostStartPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostStartPeriod.Serial = "1"
        Me.PersianDatePickerCostStartPeriod.Size = New System.Drawing.Size(135, 30)
        Me.PersianDatePickerCostStartPeriod.TabIndex = 3
        '
        'PersianDatePickerCostEndPeriod
        '
        Me.PersianDatePickerCostEndPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostEndPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostEndPeriod.LoadEmpty = True
        Me.PersianDatePickerCostEndPeriod.Location = New System.Drawing.Point(5, 63)
        Me.PersianDatePickerCostEndPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostEndPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostEndPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostEndPeriod.Name = "PersianDatePickerCostEndPeriod"
        Me.PersianDatePickerCostEndPeriod.ReadOnly = True
        Me.PersianDatePickerCostEndPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostEndPeriod.Serial = "1"
        Me.PersianDatePickerCostEndPeriod.Size = New System.Drawing.Size(208, 30)
        Me.PersianDatePickerCostEndPeriod.TabIndex = 4
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(622, 258)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(133, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl2
        Me.cmbAccounts.TabIndex = 30
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup4.CustomizationFormText = "مجموعه چیدمان اولیه سطح اول"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.lcgPayDetail, Me.lcgExpense, Me.LayoutControlItem8, Me.EmptySpaceItem1, Me.LayoutControlGroup2})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(863, 517)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "خالی"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(188, 487)
        Me.EmptySpaceItem2.Name = "خالی"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(430, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnCancel
        Me.LayoutControlItem11.CustomizationFormText = "آیتم قالب چیدمان 9"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 487)
        Me.LayoutControlItem11.Name = "آیتم قالب چیدمان 9"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(188, 26)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lcgPayDetail
        '
        Me.lcgPayDetail.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAccount, Me.LayoutControlItem17, Me.lciCheques, Me.lciRefNo, Me.LayoutControlItem12, Me.lciPaidAmount, Me.LayoutControlItem9, Me.lciRecMoneys, Me.LayoutControlItem18, Me.lciAccTransfers, Me.lciRecMoneyTip})
        Me.lcgPayDetail.Location = New System.Drawing.Point(0, 188)
        Me.lcgPayDetail.Name = "lcgPayDetail"
        Me.lcgPayDetail.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgPayDetail.Size = New System.Drawing.Size(859, 207)
        Me.lcgPayDetail.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 5, 5)
        Me.lcgPayDetail.Text = "جزئیات پرداخت"
        '
        'lciAccount
        '
        Me.lciAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.CustomizationFormText = "حساب بانکی *"
        Me.lciAccount.Location = New System.Drawing.Point(617, 34)
        Me.lciAccount.Name = "lciAccount"
        Me.lciAccount.Size = New System.Drawing.Size(240, 35)
        Me.lciAccount.Text = "حساب بانکی *"
        Me.lciAccount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAccount.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem17.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem17.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(617, 35)
        Me.LayoutControlItem17.Text = "نوع پرداخت"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciCheques
        '
        Me.lciCheques.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheques.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheques.Control = Me.SearchLookUpEditCheques
        Me.lciCheques.Enabled = False
        Me.lciCheques.Location = New System.Drawing.Point(317, 69)
        Me.lciCheques.Name = "lciCheques"
        Me.lciCheques.Size = New System.Drawing.Size(300, 25)
        Me.lciCheques.Text = "انتخاب چک"
        Me.lciCheques.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciCheques.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Enabled = False
        Me.lciRefNo.Location = New System.Drawing.Point(617, 69)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(240, 25)
        Me.lciRefNo.Text = "شماره پشتیبان"
        Me.lciRefNo.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.MemoExEditPaymentComment
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 69)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(317, 25)
        Me.LayoutControlItem12.Text = "توضیحات پرداخت"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciPaidAmount
        '
        Me.lciPaidAmount.Control = Me.CalcEditPaidAmount
        Me.lciPaidAmount.Location = New System.Drawing.Point(317, 0)
        Me.lciPaidAmount.Name = "lciPaidAmount"
        Me.lciPaidAmount.Size = New System.Drawing.Size(540, 34)
        Me.lciPaidAmount.Text = "مبلغ پرداختی"
        Me.lciPaidAmount.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.PersianDatePickerPayDate
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(317, 34)
        Me.LayoutControlItem9.Text = "تاریخ پرداخت"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciRecMoneys
        '
        Me.lciRecMoneys.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneys.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneys.Control = Me.slueRecMoneys
        Me.lciRecMoneys.Location = New System.Drawing.Point(0, 94)
        Me.lciRecMoneys.Name = "lciRecMoneys"
        Me.lciRecMoneys.Size = New System.Drawing.Size(513, 25)
        Me.lciRecMoneys.Text = "وجه رسید ها"
        Me.lciRecMoneys.TextSize = New System.Drawing.Size(100, 21)
        Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem18.Control = Me.rdrgrpMoneySource
        Me.LayoutControlItem18.Location = New System.Drawing.Point(513, 94)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(344, 75)
        Me.LayoutControlItem18.Text = "منبع پرداخت"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciAccTransfers
        '
        Me.lciAccTransfers.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccTransfers.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccTransfers.Control = Me.slueAccTransfers
        Me.lciAccTransfers.Location = New System.Drawing.Point(0, 144)
        Me.lciAccTransfers.Name = "lciAccTransfers"
        Me.lciAccTransfers.Size = New System.Drawing.Size(513, 25)
        Me.lciAccTransfers.Text = "تراکنش های انتقال"
        Me.lciAccTransfers.TextSize = New System.Drawing.Size(100, 21)
        Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecMoneyTip
        '
        Me.lciRecMoneyTip.Control = Me.chkUseTahator
        Me.lciRecMoneyTip.Location = New System.Drawing.Point(0, 119)
        Me.lciRecMoneyTip.Name = "lciRecMoneyTip"
        Me.lciRecMoneyTip.Size = New System.Drawing.Size(513, 25)
        Me.lciRecMoneyTip.Text = "توصیه"
        Me.lciRecMoneyTip.TextSize = New System.Drawing.Size(100, 21)
        Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcgExpense
        '
        Me.lcgExpense.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.LayoutControlItem10, Me.LayoutControlItem15, Me.LayoutControlItem3, Me.LayoutControlItem7, Me.EmptySpaceItem4, Me.LayoutControlItem19, Me.LayoutControlItem6, Me.LayoutControlItem1})
        Me.lcgExpense.Location = New System.Drawing.Point(0, 0)
        Me.lcgExpense.Name = "lcgExpense"
        Me.lcgExpense.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgExpense.Size = New System.Drawing.Size(859, 188)
        Me.lcgExpense.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 5)
        Me.lcgExpense.Text = "جزئیات هزینه"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.PersianDatePickerCostEndPeriod
        Me.LayoutControlItem4.CustomizationFormText = "تاریخ پایان شارژ "
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(315, 34)
        Me.LayoutControlItem4.Text = "تاریخ پایان شارژ "
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.PersianDatePickerCostStartPeriod
        Me.LayoutControlItem2.CustomizationFormText = "تاریخ شروع شارژ "
        Me.LayoutControlItem2.Location = New System.Drawing.Point(315, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(242, 34)
        Me.LayoutControlItem2.Text = "تاریخ شروع شارژ "
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.PersianDatePickerCostDate
        Me.LayoutControlItem5.CustomizationFormText = "تاریخ صدور *"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(557, 32)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(300, 34)
        Me.LayoutControlItem5.Text = "تاریخ صدور *"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.txtGroupUsage
        Me.LayoutControlItem10.CustomizationFormText = "دورۀ استطاعت"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(315, 66)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(242, 32)
        Me.LayoutControlItem10.Text = "دورۀ استطاعت"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.MemoExEditExpenseComment
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(315, 32)
        Me.LayoutControlItem15.Text = "توضیحات هزینه"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.CalcEditCostValue
        Me.LayoutControlItem3.CustomizationFormText = "مبلغ *"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(315, 98)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(542, 25)
        Me.LayoutControlItem3.Text = "مبلغ هزینه"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CalcEditRemain
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(315, 25)
        Me.LayoutControlItem7.Text = "مانده از هزینه"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(100, 21)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 123)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(315, 32)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem19.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem19.Control = Me.GroupSelector1
        Me.LayoutControlItem19.Location = New System.Drawing.Point(557, 66)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(300, 32)
        Me.LayoutControlItem19.Text = "گروه"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.CostKindSelector1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(857, 32)
        Me.LayoutControlItem6.Text = "نوع پروژه"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnInsert
        Me.LayoutControlItem8.Location = New System.Drawing.Point(618, 487)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(241, 26)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 452)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(859, 35)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd, Me.EmptySpaceItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 395)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(859, 57)
        Me.LayoutControlGroup2.Text = "کارمزد"
        '
        'lciKarmozd
        '
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(614, 0)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(239, 25)
        Me.lciKarmozd.Text = "مبلغ"
        Me.lciKarmozd.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciKarmozd.TextSize = New System.Drawing.Size(20, 21)
        Me.lciKarmozd.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(614, 25)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.VerticalRotated90
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(863, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 517)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("7ed2a02c-d1da-4afa-b79f-7b8be0788aea")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(281, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(281, 390)
        Me.DockPanel1.Text = "تنظیمات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(272, 363)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.tsCheckMojodi)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(272, 363)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tsCheckMojodi
        '
        Me.tsCheckMojodi.Location = New System.Drawing.Point(3, 3)
        Me.tsCheckMojodi.Name = "tsCheckMojodi"
        Me.tsCheckMojodi.Properties.OffText = "خیر"
        Me.tsCheckMojodi.Properties.OnText = "بله"
        Me.tsCheckMojodi.Size = New System.Drawing.Size(152, 24)
        Me.tsCheckMojodi.StyleController = Me.LayoutControl1
        Me.tsCheckMojodi.TabIndex = 91
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(272, 363)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.tsCheckMojodi
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(270, 28)
        Me.LayoutControlItem16.Text = "پیش فرض چک کردن موجودی حساب"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(111, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 28)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(270, 333)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMojodiAfter)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(275, 107)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.[Default]
        Me.FlyoutPanel2.OwnerControl = Me.cmbAccounts
        Me.FlyoutPanel2.Size = New System.Drawing.Size(348, 39)
        Me.FlyoutPanel2.TabIndex = 90
        '
        'lblMojodiAfter
        '
        Me.lblMojodiAfter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMojodiAfter.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMojodiAfter.Appearance.Options.UseFont = True
        Me.lblMojodiAfter.Appearance.Options.UseForeColor = True
        Me.lblMojodiAfter.Appearance.Options.UseTextOptions = True
        Me.lblMojodiAfter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMojodiAfter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMojodiAfter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMojodiAfter.Location = New System.Drawing.Point(0, 0)
        Me.lblMojodiAfter.Name = "lblMojodiAfter"
        Me.lblMojodiAfter.Size = New System.Drawing.Size(348, 39)
        Me.lblMojodiAfter.TabIndex = 1
        Me.lblMojodiAfter.Text = "باقیمانده حساب"
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.CanAdd = False
        Me.ContractorSelector1.CanClear = False
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.Location = New System.Drawing.Point(320, 154)
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.ReadOnly = True
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Size = New System.Drawing.Size(435, 28)
        Me.ContractorSelector1.TabIndex = 97
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ContractorSelector1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(315, 123)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(542, 32)
        Me.LayoutControlItem1.Text = "پیمانکار"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 21)
        '
        'optHazinehAddPayment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(901, 517)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "optHazinehAddPayment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پرداخت هزینه"
        CType(Me.CalcEditRemain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditPaymentComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPayDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsCheckMojodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
