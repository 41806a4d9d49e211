Partial Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehAdd))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.trlsNewAssets = New DevExpress.XtraTreeList.TreeList()
        Me.colassetstypeid = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.assetstype = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.assetstypecount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Serial = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Number = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.txtBranch = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditSubscription = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerPayDate = New PersianDatePicker.PersianDatePicker()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        Me.chkUseTahator = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.slueRecMoneys = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.slueAccTransfers = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemImageComboBoxSrcAccount = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpMoneySource = New DevExpress.XtraEditors.RadioGroup()
        Me.SearchLookUpEditProject = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditExpenseComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.CalcEditPaidAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.rdgrpPayStatus = New DevExpress.XtraEditors.RadioGroup()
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
        Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneys = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccTransfers = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneyTip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoneySource = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgExpense = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciProject = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAssets = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsRemindingDevide = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsCheckMojodi = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsKeepPeriodDates = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsCloseFormAfterInsert = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblInsertedMessage = New DevExpress.XtraEditors.LabelControl()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMojodiAfter = New DevExpress.XtraEditors.LabelControl()
        Me.ContractorSelector1 = New Zenrerix.ContractorSelector()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.trlsNewAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBranch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpPayStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsRemindingDevide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckMojodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsKeepPeriodDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCloseFormAfterInsert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.ContractorSelector1)
        Me.LayoutControl2.Controls.Add(Me.trlsNewAssets)
        Me.LayoutControl2.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl2.Controls.Add(Me.txtBranch)
        Me.LayoutControl2.Controls.Add(Me.CalcEditSubscription)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerPayDate)
        Me.LayoutControl2.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl2.Controls.Add(Me.chkUseTahator)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.slueRecMoneys)
        Me.LayoutControl2.Controls.Add(Me.slueAccTransfers)
        Me.LayoutControl2.Controls.Add(Me.rdrgrpMoneySource)
        Me.LayoutControl2.Controls.Add(Me.SearchLookUpEditProject)
        Me.LayoutControl2.Controls.Add(Me.btnInsert)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditExpenseComment)
        Me.LayoutControl2.Controls.Add(Me.CalcEditPaidAmount)
        Me.LayoutControl2.Controls.Add(Me.rdgrpPayStatus)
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
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(880, 264, 394, 371)
        Me.LayoutControl2.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup4
        Me.LayoutControl2.Size = New System.Drawing.Size(906, 521)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'trlsNewAssets
        '
        Me.trlsNewAssets.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colassetstypeid, Me.assetstype, Me.assetstypecount, Me.Serial, Me.Number})
        Me.trlsNewAssets.Cursor = System.Windows.Forms.Cursors.Default
        Me.trlsNewAssets.Location = New System.Drawing.Point(485, 383)
        Me.trlsNewAssets.Name = "trlsNewAssets"
        Me.trlsNewAssets.OptionsView.ShowRoot = False
        Me.trlsNewAssets.Size = New System.Drawing.Size(412, 119)
        Me.trlsNewAssets.TabIndex = 98
        '
        'colassetstypeid
        '
        Me.colassetstypeid.Caption = "شناسه نوع دارایی"
        Me.colassetstypeid.FieldName = "شناسه نوع دارایی"
        Me.colassetstypeid.Name = "colassetstypeid"
        '
        'assetstype
        '
        Me.assetstype.AppearanceHeader.Options.UseTextOptions = True
        Me.assetstype.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.assetstype.Caption = "نوع دارایی"
        Me.assetstype.FieldName = "نوع دارایی"
        Me.assetstype.Name = "assetstype"
        Me.assetstype.OptionsColumn.AllowEdit = False
        Me.assetstype.OptionsColumn.AllowFocus = False
        Me.assetstype.OptionsColumn.AllowMove = False
        Me.assetstype.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.assetstype.OptionsColumn.ReadOnly = True
        Me.assetstype.Visible = True
        Me.assetstype.VisibleIndex = 0
        Me.assetstype.Width = 90
        '
        'assetstypecount
        '
        Me.assetstypecount.AppearanceHeader.Options.UseTextOptions = True
        Me.assetstypecount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.assetstypecount.Caption = "تعداد"
        Me.assetstypecount.FieldName = "تعداد"
        Me.assetstypecount.Name = "assetstypecount"
        Me.assetstypecount.OptionsColumn.AllowEdit = False
        Me.assetstypecount.OptionsColumn.AllowFocus = False
        Me.assetstypecount.OptionsColumn.AllowMove = False
        Me.assetstypecount.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.assetstypecount.OptionsColumn.ReadOnly = True
        Me.assetstypecount.Visible = True
        Me.assetstypecount.VisibleIndex = 1
        Me.assetstypecount.Width = 97
        '
        'Serial
        '
        Me.Serial.AppearanceHeader.Options.UseTextOptions = True
        Me.Serial.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Serial.Caption = "سريال"
        Me.Serial.FieldName = "Serial"
        Me.Serial.Name = "Serial"
        Me.Serial.OptionsColumn.AllowEdit = False
        Me.Serial.OptionsColumn.AllowFocus = False
        Me.Serial.OptionsColumn.AllowMove = False
        Me.Serial.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.Serial.OptionsColumn.ReadOnly = True
        Me.Serial.Visible = True
        Me.Serial.VisibleIndex = 2
        Me.Serial.Width = 103
        '
        'Number
        '
        Me.Number.AppearanceHeader.Options.UseTextOptions = True
        Me.Number.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Number.Caption = "شماره"
        Me.Number.FieldName = "Number"
        Me.Number.Name = "Number"
        Me.Number.OptionsColumn.AllowEdit = False
        Me.Number.OptionsColumn.AllowFocus = False
        Me.Number.OptionsColumn.AllowMove = False
        Me.Number.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.Number.OptionsColumn.ReadOnly = True
        Me.Number.Visible = True
        Me.Number.VisibleIndex = 3
        Me.Number.Width = 104
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(14, 398)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(341, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl2
        Me.CalcEditKarmozd.TabIndex = 91
        '
        'txtBranch
        '
        Me.txtBranch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBranch.EditValue = ""
        Me.txtBranch.Location = New System.Drawing.Point(485, 289)
        Me.txtBranch.Name = "txtBranch"
        Me.txtBranch.Size = New System.Drawing.Size(309, 20)
        Me.txtBranch.StyleController = Me.LayoutControl2
        Me.txtBranch.TabIndex = 91
        '
        'CalcEditSubscription
        '
        Me.CalcEditSubscription.Location = New System.Drawing.Point(667, 230)
        Me.CalcEditSubscription.Name = "CalcEditSubscription"
        Me.CalcEditSubscription.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditSubscription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditSubscription.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditSubscription.Properties.Mask.EditMask = "n0"
        Me.CalcEditSubscription.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditSubscription.Properties.MaxLength = 12
        Me.CalcEditSubscription.Size = New System.Drawing.Size(127, 20)
        Me.CalcEditSubscription.StyleController = Me.LayoutControl2
        Me.CalcEditSubscription.TabIndex = 91
        '
        'PersianDatePickerPayDate
        '
        Me.PersianDatePickerPayDate.EnterMoveNextControl = False
        Me.PersianDatePickerPayDate.LoadEmpty = True
        Me.PersianDatePickerPayDate.Location = New System.Drawing.Point(9, 106)
        Me.PersianDatePickerPayDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerPayDate.Name = "PersianDatePickerPayDate"
        Me.PersianDatePickerPayDate.ReadOnly = False
        Me.PersianDatePickerPayDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPayDate.Serial = "1"
        Me.PersianDatePickerPayDate.Size = New System.Drawing.Size(351, 30)
        Me.PersianDatePickerPayDate.TabIndex = 91
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = False
        Me.CostKindSelector1.CanManage = True
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(485, 35)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = False
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(309, 28)
        Me.CostKindSelector1.TabIndex = 96
        '
        'chkUseTahator
        '
        Me.chkUseTahator.Location = New System.Drawing.Point(9, 317)
        Me.chkUseTahator.Name = "chkUseTahator"
        Me.chkUseTahator.Properties.Caption = "تهاتر"
        Me.chkUseTahator.Size = New System.Drawing.Size(351, 19)
        Me.chkUseTahator.StyleController = Me.LayoutControl2
        Me.chkUseTahator.TabIndex = 95
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(485, 137)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(309, 28)
        Me.GroupSelector1.TabIndex = 94
        '
        'slueRecMoneys
        '
        Me.slueRecMoneys.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueRecMoneys.Location = New System.Drawing.Point(9, 292)
        Me.slueRecMoneys.Name = "slueRecMoneys"
        Me.slueRecMoneys.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueRecMoneys.Properties.DisplayMember = "ResidNo"
        Me.slueRecMoneys.Properties.NullText = ""
        Me.slueRecMoneys.Properties.ShowClearButton = False
        Me.slueRecMoneys.Properties.ValueMember = "ID"
        Me.slueRecMoneys.Properties.View = Me.GridView5
        Me.slueRecMoneys.Size = New System.Drawing.Size(351, 20)
        Me.slueRecMoneys.StyleController = Me.LayoutControl2
        Me.slueRecMoneys.TabIndex = 93
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeID, Me.colResidNo, Me.colPayer, Me.colMoney, Me.colRecDate, Me.colPayKind, Me.colComment})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsFind.AlwaysVisible = True
        Me.GridView5.OptionsFind.FindNullPrompt = "جستجو..."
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
        Me.colChequeID.FieldName = "ChequeID"
        Me.colChequeID.Name = "colChequeID"
        '
        'colResidNo
        '
        Me.colResidNo.Caption = "سند رسمي"
        Me.colResidNo.FieldName = "ResidNo"
        Me.colResidNo.MinWidth = 50
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 0
        '
        'colPayer
        '
        Me.colPayer.Caption = "بستاننده"
        Me.colPayer.FieldName = "PayerName"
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
        Me.colMoney.FieldName = "Money"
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
        Me.colRecDate.Caption = "تاريخ"
        Me.colRecDate.FieldName = "RecDate"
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
        Me.colPayKind.FieldName = "PayKind"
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
        Me.colComment.Caption = "شرح"
        Me.colComment.FieldName = "Comment"
        Me.colComment.MinWidth = 80
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 80
        '
        'slueAccTransfers
        '
        Me.slueAccTransfers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueAccTransfers.Location = New System.Drawing.Point(9, 342)
        Me.slueAccTransfers.Name = "slueAccTransfers"
        Me.slueAccTransfers.Properties.ActionButtonIndex = 1
        Me.slueAccTransfers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueAccTransfers.Properties.DisplayMember = "ID"
        Me.slueAccTransfers.Properties.NullText = ""
        Me.slueAccTransfers.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxSrcAccount})
        Me.slueAccTransfers.Properties.ShowClearButton = False
        Me.slueAccTransfers.Properties.ValueMember = "ID"
        Me.slueAccTransfers.Properties.View = Me.GridView4
        Me.slueAccTransfers.Size = New System.Drawing.Size(351, 20)
        Me.slueAccTransfers.StyleController = Me.LayoutControl2
        Me.slueAccTransfers.TabIndex = 91
        '
        'RepositoryItemImageComboBoxSrcAccount
        '
        Me.RepositoryItemImageComboBoxSrcAccount.AutoHeight = False
        Me.RepositoryItemImageComboBoxSrcAccount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxSrcAccount.Name = "RepositoryItemImageComboBoxSrcAccount"
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.colSourceAccount, Me.colAmount, Me.colDate})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsFind.AlwaysVisible = True
        Me.GridView4.OptionsFind.FindNullPrompt = "جستجو..."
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
        Me.GridColumn6.Caption = "شماره"
        Me.GridColumn6.FieldName = "ChequeID"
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
        Me.colSourceAccount.Caption = "از حساب"
        Me.colSourceAccount.ColumnEdit = Me.RepositoryItemImageComboBoxSrcAccount
        Me.colSourceAccount.FieldName = "SourceAccountID"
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
        Me.colAmount.FieldName = "Money"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        '
        'colDate
        '
        Me.colDate.Caption = "تاریخ"
        Me.colDate.FieldName = "RecDate"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 3
        '
        'rdrgrpMoneySource
        '
        Me.rdrgrpMoneySource.EditValue = CType(1, Byte)
        Me.rdrgrpMoneySource.Location = New System.Drawing.Point(9, 252)
        Me.rdrgrpMoneySource.Name = "rdrgrpMoneySource"
        Me.rdrgrpMoneySource.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpMoneySource.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpMoneySource.Properties.ColumnIndent = 20
        Me.rdrgrpMoneySource.Properties.Columns = 3
        Me.rdrgrpMoneySource.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Default
        Me.rdrgrpMoneySource.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "مبالغ دريافتي"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "انتقال بين حسابها"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "ساير")})
        Me.rdrgrpMoneySource.Size = New System.Drawing.Size(351, 36)
        Me.rdrgrpMoneySource.StyleController = Me.LayoutControl2
        Me.rdrgrpMoneySource.TabIndex = 91
        '
        'SearchLookUpEditProject
        '
        Me.SearchLookUpEditProject.Location = New System.Drawing.Point(485, 314)
        Me.SearchLookUpEditProject.Name = "SearchLookUpEditProject"
        Me.SearchLookUpEditProject.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditProject.Properties.DisplayMember = "Name"
        Me.SearchLookUpEditProject.Properties.NullText = "---"
        Me.SearchLookUpEditProject.Properties.ValueMember = "ChequeID"
        Me.SearchLookUpEditProject.Properties.View = Me.GridView3
        Me.SearchLookUpEditProject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditProject.Size = New System.Drawing.Size(139, 20)
        Me.SearchLookUpEditProject.StyleController = Me.LayoutControl2
        Me.SearchLookUpEditProject.TabIndex = 92
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn5, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "ChequeID"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "پروژه"
        Me.GridColumn4.FieldName = "Name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "وضعيت"
        Me.GridColumn5.FieldName = "Status"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(313, 479)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(155, 38)
        Me.btnInsert.StyleController = Me.LayoutControl2
        Me.btnInsert.TabIndex = 7
        Me.btnInsert.Text = "ثبت"
        '
        'MemoExEditExpenseComment
        '
        Me.MemoExEditExpenseComment.Location = New System.Drawing.Point(485, 169)
        Me.MemoExEditExpenseComment.Name = "MemoExEditExpenseComment"
        Me.MemoExEditExpenseComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditExpenseComment.Properties.ShowIcon = False
        Me.MemoExEditExpenseComment.Size = New System.Drawing.Size(309, 20)
        Me.MemoExEditExpenseComment.StyleController = Me.LayoutControl2
        Me.MemoExEditExpenseComment.TabIndex = 84
        '
        'CalcEditPaidAmount
        '
        Me.CalcEditPaidAmount.Location = New System.Drawing.Point(9, 81)
        Me.CalcEditPaidAmount.Name = "CalcEditPaidAmount"
        Me.CalcEditPaidAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaidAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaidAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditPaidAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditPaidAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaidAmount.Properties.MaxLength = 10
        Me.CalcEditPaidAmount.Size = New System.Drawing.Size(351, 20)
        Me.CalcEditPaidAmount.StyleController = Me.LayoutControl2
        Me.CalcEditPaidAmount.TabIndex = 3
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "مبلغ حتما باید بزرگتر از صفر باشد."
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditPaidAmount, ConditionValidationRule1)
        '
        'rdgrpPayStatus
        '
        Me.rdgrpPayStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdgrpPayStatus.EditValue = CType(1, Byte)
        Me.rdgrpPayStatus.Location = New System.Drawing.Point(15, 13)
        Me.rdgrpPayStatus.Name = "rdgrpPayStatus"
        Me.rdgrpPayStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpPayStatus.Properties.Appearance.Options.UseFont = True
        Me.rdgrpPayStatus.Properties.Appearance.Options.UseTextOptions = True
        Me.rdgrpPayStatus.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdgrpPayStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "پرداخت شده"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "پرداخت نشده"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "فاقد اصل سند")})
        Me.rdgrpPayStatus.Size = New System.Drawing.Size(339, 33)
        Me.rdgrpPayStatus.StyleController = Me.LayoutControl2
        Me.rdgrpPayStatus.TabIndex = 84
        '
        'MemoExEditPaymentComment
        '
        Me.MemoExEditPaymentComment.Location = New System.Drawing.Point(9, 227)
        Me.MemoExEditPaymentComment.Name = "MemoExEditPaymentComment"
        Me.MemoExEditPaymentComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditPaymentComment.Properties.ShowIcon = False
        Me.MemoExEditPaymentComment.Size = New System.Drawing.Size(351, 20)
        Me.MemoExEditPaymentComment.StyleController = Me.LayoutControl2
        Me.MemoExEditPaymentComment.TabIndex = 83
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(249, 202)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(111, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl2
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'SearchLookUpEditCheques
        '
        Me.SearchLookUpEditCheques.Enabled = False
        Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(9, 202)
        Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
        Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditCheques.Properties.DisplayMember = "Number"
        Me.SearchLookUpEditCheques.Properties.NullText = "---"
        Me.SearchLookUpEditCheques.Properties.ShowClearButton = False
        Me.SearchLookUpEditCheques.Properties.ValueMember = "ChequeID"
        Me.SearchLookUpEditCheques.Properties.View = Me.GridView1
        Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(174, 20)
        Me.SearchLookUpEditCheques.StyleController = Me.LayoutControl2
        Me.SearchLookUpEditCheques.TabIndex = 82
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colOwner, Me.colTenant})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ChequeID"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "شماره سند"
        Me.GridColumn2.FieldName = "Number"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'colOwner
        '
        Me.colOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwner.Caption = "مالک"
        Me.colOwner.FieldName = "Owner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 1
        '
        'colTenant
        '
        Me.colTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTenant.Caption = "کرایه"
        Me.colTenant.DisplayFormat.FormatString = "n0"
        Me.colTenant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTenant.FieldName = "Money"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(2, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(9, 165)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.ColumnIndent = 10
        Me.rdrgrpPayKind.Properties.Columns = 4
        Me.rdrgrpPayKind.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Default
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدي"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "چك"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "انتقال"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "فاقد سند")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(351, 33)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl2
        Me.rdrgrpPayKind.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(4, 479)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(148, 38)
        Me.btnCancel.StyleController = Me.LayoutControl2
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "انصراف"
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Location = New System.Drawing.Point(485, 101)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditCostValue.Properties.Appearance.Options.UseFont = True
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditCostValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditCostValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCostValue.Properties.MaxLength = 15
        Me.CalcEditCostValue.Size = New System.Drawing.Size(309, 32)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl2
        Me.CalcEditCostValue.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "مبلغ حتما باید بزرگتر از صفر باشد."
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditCostValue, ConditionValidationRule2)
        '
        'PersianDatePickerCostDate
        '
        Me.PersianDatePickerCostDate.EnterMoveNextControl = False
        Me.PersianDatePickerCostDate.LoadEmpty = False
        Me.PersianDatePickerCostDate.Location = New System.Drawing.Point(485, 67)
        Me.PersianDatePickerCostDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostDate.Name = "PersianDatePickerCostDate"
        Me.PersianDatePickerCostDate.ReadOnly = False
        Me.PersianDatePickerCostDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostDate.Serial = "1"
        Me.PersianDatePickerCostDate.Size = New System.Drawing.Size(309, 30)
        Me.PersianDatePickerCostDate.TabIndex = 2
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupUsage.EditValue = ""
        Me.txtGroupUsage.Location = New System.Drawing.Point(485, 230)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Properties.Mask.EditMask = "p0"
        Me.txtGroupUsage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGroupUsage.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroupUsage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroupUsage.Size = New System.Drawing.Size(111, 20)
        Me.txtGroupUsage.StyleController = Me.LayoutControl2
        Me.txtGroupUsage.TabIndex = 39
        '
        'PersianDatePickerCostStartPeriod
        '
        Me.PersianDatePickerCostStartPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostStartPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostStartPeriod.LoadEmpty = True
        Me.PersianDatePickerCostStartPeriod.Location = New System.Drawing.Point(660, 255)
        Me.PersianDatePickerCostStartPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostStartPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostStartPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostStartPeriod.Name = "PersianDatePickerCostStartPeriod"
        Me.PersianDatePickerCostStartPeriod.ReadOnly = False
        Me.PersianDatePickerCostStartPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostStartPeriod.Serial = "1"
        Me.PersianDatePickerCostStartPeriod.Size = New System.Drawing.Size(134, 30)
        Me.PersianDatePickerCostStartPeriod.TabIndex = 3
        '
        'PersianDatePickerCostEndPeriod
        '
        Me.PersianDatePickerCostEndPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostEndPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostEndPeriod.LoadEmpty = True
        Me.PersianDatePickerCostEndPeriod.Location = New System.Drawing.Point(485, 255)
        Me.PersianDatePickerCostEndPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostEndPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostEndPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostEndPeriod.Name = "PersianDatePickerCostEndPeriod"
        Me.PersianDatePickerCostEndPeriod.ReadOnly = False
        Me.PersianDatePickerCostEndPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostEndPeriod.Serial = "1"
        Me.PersianDatePickerCostEndPeriod.Size = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostEndPeriod.TabIndex = 4
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(9, 140)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(351, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl2
        Me.cmbAccounts.TabIndex = 30
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlGroup4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup4.CustomizationFormText = "Root"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.lcgPayDetail, Me.LayoutControlItem14, Me.LayoutControlGroup1, Me.lcgExpense, Me.EmptySpaceItem3, Me.LayoutControlItem8, Me.lcgAssets})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "Root"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(906, 521)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(152, 475)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(157, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnCancel
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 475)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(152, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lcgPayDetail
        '
        Me.lcgPayDetail.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAccount, Me.lciCheques, Me.lciRefNo, Me.lciRecMoneys, Me.lciAccTransfers, Me.lciRecMoneyTip, Me.lciPaidAmount, Me.LayoutControlItem17, Me.LayoutControlItem12, Me.lciMoneySource, Me.LayoutControlItem1, Me.LayoutControlGroup2})
        Me.lcgPayDetail.Location = New System.Drawing.Point(0, 46)
        Me.lcgPayDetail.Name = "lcgPayDetail"
        Me.lcgPayDetail.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgPayDetail.Size = New System.Drawing.Size(468, 383)
        Me.lcgPayDetail.Text = "جزئيات پرداخت"
        '
        'lciAccount
        '
        Me.lciAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.CustomizationFormText = "از حساب"
        Me.lciAccount.Location = New System.Drawing.Point(0, 59)
        Me.lciAccount.Name = "lciAccount"
        Me.lciAccount.Size = New System.Drawing.Size(458, 25)
        Me.lciAccount.Text = "از حساب"
        Me.lciAccount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAccount.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciCheques
        '
        Me.lciCheques.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheques.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheques.Control = Me.SearchLookUpEditCheques
        Me.lciCheques.Enabled = False
        Me.lciCheques.Location = New System.Drawing.Point(0, 121)
        Me.lciCheques.Name = "lciCheques"
        Me.lciCheques.Size = New System.Drawing.Size(240, 25)
        Me.lciCheques.Text = "شماره پشت نويس"
        Me.lciCheques.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciCheques.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciCheques.TextSize = New System.Drawing.Size(57, 21)
        Me.lciCheques.TextToControlDistance = 5
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(240, 121)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(218, 25)
        Me.lciRefNo.Text = "شماره مرجع"
        Me.lciRefNo.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciRecMoneys
        '
        Me.lciRecMoneys.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneys.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneys.Control = Me.slueRecMoneys
        Me.lciRecMoneys.Location = New System.Drawing.Point(0, 211)
        Me.lciRecMoneys.Name = "lciRecMoneys"
        Me.lciRecMoneys.Size = New System.Drawing.Size(458, 25)
        Me.lciRecMoneys.Text = "مبلغ"
        Me.lciRecMoneys.TextSize = New System.Drawing.Size(100, 21)
        Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciAccTransfers
        '
        Me.lciAccTransfers.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccTransfers.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccTransfers.Control = Me.slueAccTransfers
        Me.lciAccTransfers.Location = New System.Drawing.Point(0, 261)
        Me.lciAccTransfers.Name = "lciAccTransfers"
        Me.lciAccTransfers.Size = New System.Drawing.Size(458, 25)
        Me.lciAccTransfers.Text = "نام چک"
        Me.lciAccTransfers.TextSize = New System.Drawing.Size(100, 21)
        Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecMoneyTip
        '
        Me.lciRecMoneyTip.Control = Me.chkUseTahator
        Me.lciRecMoneyTip.Location = New System.Drawing.Point(0, 236)
        Me.lciRecMoneyTip.Name = "lciRecMoneyTip"
        Me.lciRecMoneyTip.Size = New System.Drawing.Size(458, 25)
        Me.lciRecMoneyTip.Text = "گزینه ها"
        Me.lciRecMoneyTip.TextSize = New System.Drawing.Size(100, 21)
        Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPaidAmount
        '
        Me.lciPaidAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidAmount.Control = Me.CalcEditPaidAmount
        Me.lciPaidAmount.Enabled = False
        Me.lciPaidAmount.Location = New System.Drawing.Point(0, 0)
        Me.lciPaidAmount.Name = "lciPaidAmount"
        Me.lciPaidAmount.Size = New System.Drawing.Size(458, 25)
        Me.lciPaidAmount.Text = "مبلغ"
        Me.lciPaidAmount.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem17.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem17.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(458, 37)
        Me.LayoutControlItem17.Text = "نوع پرداخت"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.MemoExEditPaymentComment
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 146)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(458, 25)
        Me.LayoutControlItem12.Text = "شرح"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(100, 21)
        '
        'lciMoneySource
        '
        Me.lciMoneySource.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciMoneySource.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciMoneySource.Control = Me.rdrgrpMoneySource
        Me.lciMoneySource.Location = New System.Drawing.Point(0, 171)
        Me.lciMoneySource.Name = "lciMoneySource"
        Me.lciMoneySource.Size = New System.Drawing.Size(458, 40)
        Me.lciMoneySource.Text = "منشاء پرداخت"
        Me.lciMoneySource.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.PersianDatePickerPayDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 25)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(458, 34)
        Me.LayoutControlItem1.Text = "تاریخ"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 286)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(458, 61)
        Me.LayoutControlGroup2.Text = "کارمزد"
        '
        'lciKarmozd
        '
        Me.lciKarmozd.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciKarmozd.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(0, 0)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(448, 25)
        Me.lciKarmozd.Text = "مبلغ"
        Me.lciKarmozd.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.rdgrpPayStatus
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Padding = New DevExpress.XtraLayout.Utils.Padding(13, 13, 11, 2)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(468, 46)
        Me.LayoutControlItem14.Text = "وضعیت پرداخت"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem5, Me.LayoutControlItem3, Me.LayoutControlItem16, Me.LayoutControlItem15})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(468, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(434, 195)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlGroup1.Text = "مشخصات هزینه"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.CostKindSelector1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(157, 32)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(416, 32)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "نوع هزینه"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.PersianDatePickerCostDate
        Me.LayoutControlItem5.CustomizationFormText = "تاریخ هزینه"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(416, 34)
        Me.LayoutControlItem5.Text = "تاریخ هزینه"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.CalcEditCostValue
        Me.LayoutControlItem3.CustomizationFormText = "مبلغ هزینه"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(416, 36)
        Me.LayoutControlItem3.Text = "مبلغ هزینه"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem16.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem16.Control = Me.GroupSelector1
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(416, 32)
        Me.LayoutControlItem16.Text = "گروه"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.MemoExEditExpenseComment
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 134)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(416, 25)
        Me.LayoutControlItem15.Text = "توضیحات"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(100, 21)
        '
        'lcgExpense
        '
        Me.lcgExpense.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem13, Me.LayoutControlItem18, Me.LayoutControlItem10, Me.LayoutControlItem4, Me.lciProject, Me.LayoutControlItem23})
        Me.lcgExpense.Location = New System.Drawing.Point(468, 195)
        Me.lcgExpense.Name = "lcgExpense"
        Me.lcgExpense.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgExpense.Size = New System.Drawing.Size(434, 152)
        Me.lcgExpense.Spacing = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lcgExpense.Text = "بابت مال التجاره اقامتگاه"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.PersianDatePickerCostStartPeriod
        Me.LayoutControlItem2.CustomizationFormText = "تاریخ شروع دوره"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(175, 25)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(241, 34)
        Me.LayoutControlItem2.Text = "تاریخ شروع دوره"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.CalcEditSubscription
        Me.LayoutControlItem13.Location = New System.Drawing.Point(182, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(234, 25)
        Me.LayoutControlItem13.Text = "مبلغ عضویت"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem18.Control = Me.txtBranch
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 59)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(416, 25)
        Me.LayoutControlItem18.Text = "برنچ"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(100, 21)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.txtGroupUsage
        Me.LayoutControlItem10.CustomizationFormText = "مصرف کننده گاز"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(182, 25)
        Me.LayoutControlItem10.Text = "مصرف کننده گاز"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(62, 21)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.PersianDatePickerCostEndPeriod
        Me.LayoutControlItem4.CustomizationFormText = "تاریخ پایان دوره"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 25)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(175, 34)
        Me.LayoutControlItem4.Text = "تاریخ پایان دوره"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(48, 21)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'lciProject
        '
        Me.lciProject.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciProject.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciProject.Control = Me.SearchLookUpEditProject
        Me.lciProject.Location = New System.Drawing.Point(0, 84)
        Me.lciProject.Name = "lciProject"
        Me.lciProject.Size = New System.Drawing.Size(175, 32)
        Me.lciProject.Text = "پروژه"
        Me.lciProject.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciProject.TextSize = New System.Drawing.Size(27, 21)
        Me.lciProject.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 429)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(468, 46)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnInsert
        Me.LayoutControlItem8.Location = New System.Drawing.Point(309, 475)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(159, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'lcgAssets
        '
        Me.lcgAssets.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("اضافه", CType(resources.GetObject("lcgAssets.CustomHeaderButtons"), System.Drawing.Image), False, True, ""), New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("خروج", CType(resources.GetObject("lcgAssets.CustomHeaderButtons1"), System.Drawing.Image), False, True, "")})
        Me.lcgAssets.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.lcgAssets.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.EmptySpaceItem1})
        Me.lcgAssets.Location = New System.Drawing.Point(468, 347)
        Me.lcgAssets.Name = "lcgAssets"
        Me.lcgAssets.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgAssets.Size = New System.Drawing.Size(434, 170)
        Me.lcgAssets.Spacing = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lcgAssets.Text = "دارایی های اقامتگاه"
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.trlsNewAssets
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(416, 123)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 123)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(416, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.tsRemindingDevide)
        Me.LayoutControl1.Controls.Add(Me.tsCheckMojodi)
        Me.LayoutControl1.Controls.Add(Me.tsKeepPeriodDates)
        Me.LayoutControl1.Controls.Add(Me.tsCloseFormAfterInsert)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup3
        Me.LayoutControl1.Size = New System.Drawing.Size(304, 494)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tsRemindingDevide
        '
        Me.tsRemindingDevide.Location = New System.Drawing.Point(4, 88)
        Me.tsRemindingDevide.Name = "tsRemindingDevide"
        Me.tsRemindingDevide.Properties.OffText = "خیر"
        Me.tsRemindingDevide.Properties.OnText = "بلی"
        Me.tsRemindingDevide.Size = New System.Drawing.Size(146, 24)
        Me.tsRemindingDevide.StyleController = Me.LayoutControl1
        Me.tsRemindingDevide.TabIndex = 91
        '
        'tsCheckMojodi
        '
        Me.tsCheckMojodi.Location = New System.Drawing.Point(4, 60)
        Me.tsCheckMojodi.Name = "tsCheckMojodi"
        Me.tsCheckMojodi.Properties.OffText = "خیر"
        Me.tsCheckMojodi.Properties.OnText = "بلی"
        Me.tsCheckMojodi.Size = New System.Drawing.Size(146, 24)
        Me.tsCheckMojodi.StyleController = Me.LayoutControl1
        Me.tsCheckMojodi.TabIndex = 90
        '
        'tsKeepPeriodDates
        '
        Me.tsKeepPeriodDates.Location = New System.Drawing.Point(4, 32)
        Me.tsKeepPeriodDates.Name = "tsKeepPeriodDates"
        Me.tsKeepPeriodDates.Properties.OffText = "خیر"
        Me.tsKeepPeriodDates.Properties.OnText = "بلی"
        Me.tsKeepPeriodDates.Size = New System.Drawing.Size(146, 24)
        Me.tsKeepPeriodDates.StyleController = Me.LayoutControl1
        Me.tsKeepPeriodDates.TabIndex = 5
        '
        'tsCloseFormAfterInsert
        '
        Me.tsCloseFormAfterInsert.Location = New System.Drawing.Point(4, 4)
        Me.tsCloseFormAfterInsert.Name = "tsCloseFormAfterInsert"
        Me.tsCloseFormAfterInsert.Properties.OffText = "خیر"
        Me.tsCloseFormAfterInsert.Properties.OnText = "بلی"
        Me.tsCloseFormAfterInsert.Size = New System.Drawing.Size(146, 24)
        Me.tsCloseFormAfterInsert.StyleController = Me.LayoutControl1
        Me.tsCloseFormAfterInsert.TabIndex = 4
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem9, Me.LayoutControlItem20})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(304, 494)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.tsCloseFormAfterInsert
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(300, 28)
        Me.LayoutControlItem21.Text = "بستن این پنل پس از ثبت"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(147, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.tsKeepPeriodDates
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(300, 28)
        Me.LayoutControlItem22.Text = "حفظ تواریخ دوره پس از ثبت"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(147, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.tsCheckMojodi
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(300, 28)
        Me.LayoutControlItem9.Text = "بررسی موجودی حساب"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(147, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.tsRemindingDevide
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(300, 406)
        Me.LayoutControlItem20.Text = "یادآوری درآمدهای تجمعی"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(147, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.HorizontalRotated
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl", "DevExpress.XtraBars.ToolbarForm.ToolbarFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(906, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 521)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("66a699d8-5cb5-4cf3-9e33-5e2a11184e40")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(313, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(313, 521)
        Me.DockPanel1.Text = "تنظیمات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(304, 494)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblInsertedMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(37, 113)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(250, 40)
        Me.FlyoutPanel1.TabIndex = 87
        '
        'lblInsertedMessage
        '
        Me.lblInsertedMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblInsertedMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblInsertedMessage.Appearance.Options.UseFont = True
        Me.lblInsertedMessage.Appearance.Options.UseForeColor = True
        Me.lblInsertedMessage.Appearance.Options.UseTextOptions = True
        Me.lblInsertedMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblInsertedMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblInsertedMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInsertedMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblInsertedMessage.Name = "lblInsertedMessage"
        Me.lblInsertedMessage.Size = New System.Drawing.Size(250, 40)
        Me.lblInsertedMessage.TabIndex = 1
        Me.lblInsertedMessage.Text = "هزینه با موفقیت ثبت شد."
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMojodiAfter)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(424, 147)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Top
        Me.FlyoutPanel2.OwnerControl = Me.cmbAccounts
        Me.FlyoutPanel2.Size = New System.Drawing.Size(330, 39)
        Me.FlyoutPanel2.TabIndex = 89
        '
        'lblMojodiAfter
        '
        Me.lblMojodiAfter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMojodiAfter.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMojodiAfter.Appearance.Options.UseFont = True
        Me.lblMojodiAfter.Appearance.Options.UseForeColor = True
        Me.lblMojodiAfter.Appearance.Options.UseTextOptions = True
        Me.lblMojodiAfter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMojodiAfter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMojodiAfter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMojodiAfter.Location = New System.Drawing.Point(0, 0)
        Me.lblMojodiAfter.Name = "lblMojodiAfter"
        Me.lblMojodiAfter.Size = New System.Drawing.Size(330, 39)
        Me.lblMojodiAfter.TabIndex = 1
        Me.lblMojodiAfter.Text = "مانده بعد از عملیات: 120,000,000"
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.CanAdd = True
        Me.ContractorSelector1.CanClear = True
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.Location = New System.Drawing.Point(660, 314)
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.ReadOnly = False
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Size = New System.Drawing.Size(134, 28)
        Me.ContractorSelector1.TabIndex = 99
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem23.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem23.Control = Me.ContractorSelector1
        Me.LayoutControlItem23.Location = New System.Drawing.Point(175, 84)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(241, 32)
        Me.LayoutControlItem23.Text = "طرف حساب"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(100, 21)
        '
        'optHazinehAdd
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(944, 521)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "OptHazinehAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مشخصات هزینه"
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.trlsNewAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBranch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpPayStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsRemindingDevide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckMojodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsKeepPeriodDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCloseFormAfterInsert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
