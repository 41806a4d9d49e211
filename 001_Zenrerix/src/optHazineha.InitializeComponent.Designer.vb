Partial Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazineha))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colHasAttachments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEdit = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenuEdit = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnDiscountAfterPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnAddExpense = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInsertRecurringCosts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProjects = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItemPeriod = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarToggleSwitchItemShowSystematics = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnPayMultiple = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevideCostByUsage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevideCostByParameter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTahatorWithLoan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPayWithPrePayment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelatedAssets = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRelatedDues = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintCostAndPayments = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDevideCost = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenuDevideCost = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnEditPayment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPay = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenuMultiplePay = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnDeletePayment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintResid = New DevExpress.XtraEditors.SimpleButton()
        Me.grdExpensePayments = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPayments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colpaymentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentReferenceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdPaymentAccountId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.grdPaymentChequeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditCheques = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdPaymentComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdRecMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdAccTransfer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxIncomeID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxRecMoneyID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.grdExpenses = New DevExpress.XtraGrid.GridControl()
        Me.grdviewExpense = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxCostType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colPaidValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYearMonth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFinishDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colGroupUsage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubscription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSystematic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDivided = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDivisionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDividedBySystem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDivisionDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBranch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroupPayments = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDevideCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRelatedDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRelatedAssets = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PopupMenuEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuDevideCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuMultiplePay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdExpensePayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDevideCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRelatedDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRelatedAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'colHasAttachments
        '
        Me.colHasAttachments.Caption = "HasAttachments"
        Me.colHasAttachments.FieldName = "HasAttachments"
        Me.colHasAttachments.Name = "colHasAttachments"
        '
        'colExpId
        '
        Me.colExpId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpId.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpId.Caption = "شماره هزینه"
        Me.colExpId.FieldName = "Id"
        Me.colExpId.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colExpId.MinWidth = 40
        Me.colExpId.Name = "colExpId"
        Me.colExpId.OptionsColumn.AllowEdit = False
        Me.colExpId.OptionsColumn.AllowFocus = False
        Me.colExpId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colExpId.OptionsColumn.ReadOnly = True
        Me.colExpId.Visible = True
        Me.colExpId.VisibleIndex = 0
        Me.colExpId.Width = 40
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"ارديبهشت", "اسفند", "بهمن", "دي", "آذر", "آبان", "مهر", "شهريور", "مرداد", "تير", "خرداد", "ارديبهشت", "اسفند", "بهمن", "دي", "آذر", "آبان", "مهر", "شهريور", "مرداد", "تير", "خرداد", "ارديبهشت", "اسفند", "بهمن", "دي", "آذر", "آبان", "مهر", "شهريور", "مرداد"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnRelatedAssets)
        Me.LayoutControl1.Controls.Add(Me.btnRelatedDues)
        Me.LayoutControl1.Controls.Add(Me.btnPrintCostAndPayments)
        Me.LayoutControl1.Controls.Add(Me.btnDevideCost)
        Me.LayoutControl1.Controls.Add(Me.btnEditPayment)
        Me.LayoutControl1.Controls.Add(Me.btnPay)
        Me.LayoutControl1.Controls.Add(Me.btnDeletePayment)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnPrintResid)
        Me.LayoutControl1.Controls.Add(Me.grdExpensePayments)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.grdExpenses)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(136, 240, 463, 401)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1153, 534)
        Me.LayoutControl1.TabIndex = 31
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnEdit
        '
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEdit.DropDownControl = Me.PopupMenuEdit
        Me.btnEdit.Image = CType(Resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(1012, 311)
        Me.btnEdit.MenuManager = Me.BarManager1
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(136, 26)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 96
        Me.btnEdit.Text = "ویرایش هزینه"
        Me.btnEdit.ToolTip = "ویرایش هزینه"
        '
        'PopupMenuEdit
        '
        Me.PopupMenuEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnDiscountAfterPayment)})
        Me.PopupMenuEdit.Manager = Me.BarManager1
        Me.PopupMenuEdit.Name = "PopupMenuEdit"
        '
        'btnDiscountAfterPayment
        '
        Me.btnDiscountAfterPayment.Caption = "تخفیف"
        Me.btnDiscountAfterPayment.Id = 15
        Me.btnDiscountAfterPayment.Name = "btnDiscountAfterPayment"
        '
        'BarManager1
        '
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAddExpense, Me.btnSearch, Me.btnPrint, Me.btnSaveChanges, Me.btnInsertRecurringCosts, Me.btnPayMultiple, Me.btnDevideCostByUsage, Me.btnDevideCostByParameter, Me.btnProjects, Me.BarToggleSwitchItemShowSystematics, Me.btnTahatorWithLoan, Me.BarEditItemPeriod, Me.btnPayWithPrePayment, Me.btnDiscountAfterPayment})
        Me.BarManager1.MaxItemId = 16
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemToggleSwitch1, Me.RepositoryItemComboBox2})
        Me.BarManager1.RightToLeft = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAddExpense, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSearch, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSaveChanges, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnInsertRecurringCosts, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnProjects, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.PaintStyle Or DevExpress.XtraBars.BarLinkUserDefines.Width), DevExpress.XtraBars.BarLinkUserDefines), Me.BarEditItemPeriod, "", False, True, True, 102, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarToggleSwitchItemShowSystematics, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnAddExpense
        '
        Me.btnAddExpense.Caption = "افزودن هزينه"
        Me.btnAddExpense.Id = 0
        Me.btnAddExpense.ImageOptions.Image = CType(Resources.GetObject("btnAddExpense.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddExpense.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N))
        Me.btnAddExpense.Name = "btnAddExpense"
        '
        'btnSearch
        '
        Me.btnSearch.Caption = "جستجو"
        Me.btnSearch.Id = 1
        Me.btnSearch.ImageOptions.Image = CType(Resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R))
        Me.btnSearch.Name = "btnSearch"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "چاپ"
        Me.btnPrint.Id = 2
        Me.btnPrint.ImageOptions.Image = CType(Resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.btnPrint.Name = "btnPrint"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Caption = "ذخيره تمام تغييرات"
        Me.btnSaveChanges.Id = 3
        Me.btnSaveChanges.ImageOptions.Image = CType(Resources.GetObject("btnSaveChanges.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnInsertRecurringCosts
        '
        Me.btnInsertRecurringCosts.Caption = "درج سیستمی هزینه ها"
        Me.btnInsertRecurringCosts.Id = 4
        Me.btnInsertRecurringCosts.ImageOptions.Image = CType(Resources.GetObject("btnInsertRecurringCosts.ImageOptions.Image"), System.Drawing.Image)
        Me.btnInsertRecurringCosts.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A))
        Me.btnInsertRecurringCosts.Name = "btnInsertRecurringCosts"
        '
        'btnProjects
        '
        Me.btnProjects.Caption = "پروژه ها"
        Me.btnProjects.Id = 9
        Me.btnProjects.ImageOptions.Image = CType(Resources.GetObject("btnProjects.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProjects.Name = "btnProjects"
        '
        'BarEditItemPeriod
        '
        Me.BarEditItemPeriod.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItemPeriod.Caption = "مرتب سازي براساس:"
        Me.BarEditItemPeriod.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BarEditItemPeriod.Edit = Me.RepositoryItemComboBox2
        Me.BarEditItemPeriod.Id = 13
        Me.BarEditItemPeriod.Name = "BarEditItemPeriod"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"شماره", "ماه"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        Me.RepositoryItemComboBox2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BarToggleSwitchItemShowSystematics
        '
        Me.BarToggleSwitchItemShowSystematics.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarToggleSwitchItemShowSystematics.Caption = "نمایش فقط هزینه های سیستمی"
        Me.BarToggleSwitchItemShowSystematics.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BarToggleSwitchItemShowSystematics.Edit = Me.RepositoryItemToggleSwitch1
        Me.BarToggleSwitchItemShowSystematics.Id = 11
        Me.BarToggleSwitchItemShowSystematics.Name = "BarToggleSwitchItemShowSystematics"
        '
        'RepositoryItemToggleSwitch1
        '
        Me.RepositoryItemToggleSwitch1.AutoHeight = False
        Me.RepositoryItemToggleSwitch1.Name = "RepositoryItemToggleSwitch1"
        Me.RepositoryItemToggleSwitch1.OffText = "خير"
        Me.RepositoryItemToggleSwitch1.OnText = "بلي"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1153, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 581)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1153, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 534)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1153, 47)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 534)
        '
        'btnPayMultiple
        '
        Me.btnPayMultiple.Caption = "پرداخت چند ماه"
        Me.btnPayMultiple.Id = 6
        Me.btnPayMultiple.Name = "btnPayMultiple"
        '
        'btnDevideCostByUsage
        '
        Me.btnDevideCostByUsage.Caption = "تسهیم هزینه بر اساس میزان استفاده"
        Me.btnDevideCostByUsage.Id = 7
        Me.btnDevideCostByUsage.Name = "btnDevideCostByUsage"
        '
        'btnDevideCostByParameter
        '
        Me.btnDevideCostByParameter.Caption = "تسهیم هزینه بر اساس پارامتر"
        Me.btnDevideCostByParameter.Id = 8
        Me.btnDevideCostByParameter.Name = "btnDevideCostByParameter"
        '
        'btnTahatorWithLoan
        '
        Me.btnTahatorWithLoan.Caption = "تسویه با وام"
        Me.btnTahatorWithLoan.Id = 12
        Me.btnTahatorWithLoan.Name = "btnTahatorWithLoan"
        '
        'btnPayWithPrePayment
        '
        Me.btnPayWithPrePayment.Caption = "تسویه با پيش پرداخت"
        Me.btnPayWithPrePayment.Id = 14
        Me.btnPayWithPrePayment.Name = "btnPayWithPrePayment"
        '
        'btnRelatedAssets
        '
        Me.btnRelatedAssets.Appearance.Options.UseTextOptions = True
        Me.btnRelatedAssets.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRelatedAssets.Image = CType(Resources.GetObject("btnRelatedAssets.Image"), System.Drawing.Image)
        Me.btnRelatedAssets.Location = New System.Drawing.Point(156, 311)
        Me.btnRelatedAssets.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRelatedAssets.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnRelatedAssets.Name = "btnRelatedAssets"
        Me.btnRelatedAssets.Size = New System.Drawing.Size(116, 26)
        Me.btnRelatedAssets.StyleController = Me.LayoutControl1
        Me.btnRelatedAssets.TabIndex = 95
        Me.btnRelatedAssets.Text = "اموال مرتبط"
        Me.btnRelatedAssets.ToolTip = "اموال مرتبط با این هزینه"
        '
        'btnRelatedDues
        '
        Me.btnRelatedDues.Appearance.Options.UseTextOptions = True
        Me.btnRelatedDues.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRelatedDues.Image = CType(Resources.GetObject("btnRelatedDues.Image"), System.Drawing.Image)
        Me.btnRelatedDues.Location = New System.Drawing.Point(276, 311)
        Me.btnRelatedDues.Margin = New System.Windows.Forms.Padding(2)
        Me.btnRelatedDues.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnRelatedDues.Name = "btnRelatedDues"
        Me.btnRelatedDues.Size = New System.Drawing.Size(152, 26)
        Me.btnRelatedDues.StyleController = Me.LayoutControl1
        Me.btnRelatedDues.TabIndex = 94
        Me.btnRelatedDues.Text = "حق شعب مرتبط"
        '
        'btnPrintCostAndPayments
        '
        Me.btnPrintCostAndPayments.Appearance.Options.UseTextOptions = True
        Me.btnPrintCostAndPayments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintCostAndPayments.Image = CType(Resources.GetObject("btnPrintCostAndPayments.Image"), System.Drawing.Image)
        Me.btnPrintCostAndPayments.Location = New System.Drawing.Point(432, 311)
        Me.btnPrintCostAndPayments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintCostAndPayments.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnPrintCostAndPayments.Name = "btnPrintCostAndPayments"
        Me.btnPrintCostAndPayments.Size = New System.Drawing.Size(176, 26)
        Me.btnPrintCostAndPayments.StyleController = Me.LayoutControl1
        Me.btnPrintCostAndPayments.TabIndex = 93
        Me.btnPrintCostAndPayments.Text = "چاپ هزینه و ریز پرداخت"
        Me.btnPrintCostAndPayments.ToolTip = "انتخاب هزینه های تسویه شده و چاپ آنها"
        '
        'btnDevideCost
        '
        Me.btnDevideCost.Appearance.Options.UseTextOptions = True
        Me.btnDevideCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDevideCost.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.btnDevideCost.DropDownControl = Me.PopupMenuDevideCost
        Me.btnDevideCost.Image = CType(Resources.GetObject("btnDevideCost.Image"), System.Drawing.Image)
        Me.btnDevideCost.Location = New System.Drawing.Point(612, 311)
        Me.btnDevideCost.MenuManager = Me.BarManager1
        Me.btnDevideCost.Name = "btnDevideCost"
        Me.btnDevideCost.Size = New System.Drawing.Size(126, 26)
        Me.btnDevideCost.StyleController = Me.LayoutControl1
        Me.btnDevideCost.TabIndex = 94
        Me.btnDevideCost.Text = "تسهیم هزینه"
        Me.btnDevideCost.ToolTip = "تسهیم هزینه مورد نظر و ثبت تسهیمات انتخابی"
        '
        'PopupMenuDevideCost
        '
        Me.PopupMenuDevideCost.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnDevideCostByUsage), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDevideCostByParameter)})
        Me.PopupMenuDevideCost.Manager = Me.BarManager1
        Me.PopupMenuDevideCost.Name = "PopupMenuDevideCost"
        '
        'btnEditPayment
        '
        Me.btnEditPayment.Appearance.Options.UseTextOptions = True
        Me.btnEditPayment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditPayment.Image = CType(Resources.GetObject("btnEditPayment.Image"), System.Drawing.Image)
        Me.btnEditPayment.Location = New System.Drawing.Point(10, 394)
        Me.btnEditPayment.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEditPayment.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEditPayment.Name = "btnEditPayment"
        Me.btnEditPayment.Size = New System.Drawing.Size(121, 26)
        Me.btnEditPayment.StyleController = Me.LayoutControl1
        Me.btnEditPayment.TabIndex = 93
        Me.btnEditPayment.Text = "ویرایش پرداخت"
        Me.btnEditPayment.ToolTip = "ویرایش اطلاعات پرداخت انتخاب شده"
        '
        'btnPay
        '
        Me.btnPay.Appearance.Options.UseTextOptions = True
        Me.btnPay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPay.DropDownControl = Me.PopupMenuMultiplePay
        Me.btnPay.Image = CType(Resources.GetObject("btnPay.Image"), System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(872, 311)
        Me.btnPay.MenuManager = Me.BarManager1
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(136, 26)
        Me.btnPay.StyleController = Me.LayoutControl1
        Me.btnPay.TabIndex = 71
        Me.btnPay.Text = "پرداخت"
        Me.btnPay.ToolTip = "پرداخت هزینه مرتبط"
        '
        'PopupMenuMultiplePay
        '
        Me.PopupMenuMultiplePay.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayMultiple), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTahatorWithLoan), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPayWithPrePayment)})
        Me.PopupMenuMultiplePay.Manager = Me.BarManager1
        Me.PopupMenuMultiplePay.Name = "PopupMenuMultiplePay"
        '
        'btnDeletePayment
        '
        Me.btnDeletePayment.Appearance.Options.UseTextOptions = True
        Me.btnDeletePayment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeletePayment.Image = CType(Resources.GetObject("btnDeletePayment.Image"), System.Drawing.Image)
        Me.btnDeletePayment.Location = New System.Drawing.Point(10, 424)
        Me.btnDeletePayment.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDeletePayment.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDeletePayment.Name = "btnDeletePayment"
        Me.btnDeletePayment.Size = New System.Drawing.Size(121, 26)
        Me.btnDeletePayment.StyleController = Me.LayoutControl1
        Me.btnDeletePayment.TabIndex = 70
        Me.btnDeletePayment.Text = "حذف پرداخت"
        Me.btnDeletePayment.ToolTip = "حذف اطلاعات پرداخت انتخاب شده"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(Resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 491)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(137, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 36
        Me.btnClose.Text = "بازگشت"
        '
        'btnPrintResid
        '
        Me.btnPrintResid.Appearance.Options.UseTextOptions = True
        Me.btnPrintResid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintResid.Image = CType(Resources.GetObject("btnPrintResid.Image"), System.Drawing.Image)
        Me.btnPrintResid.Location = New System.Drawing.Point(10, 364)
        Me.btnPrintResid.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintResid.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnPrintResid.Name = "btnPrintResid"
        Me.btnPrintResid.Size = New System.Drawing.Size(121, 26)
        Me.btnPrintResid.StyleController = Me.LayoutControl1
        Me.btnPrintResid.TabIndex = 67
        Me.btnPrintResid.Text = "چاپ رسید"
        Me.btnPrintResid.ToolTip = "انتخاب هزینه های تسویه شده و چاپ آنها"
        '
        'grdExpensePayments
        '
        Me.grdExpensePayments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Append.Hint = "جديد"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو ويرايش"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Edit.Hint = "ويرايش"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخيره"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.First.Hint = "اول"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Last.Hint = "آخر"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.NextPage.Hint = "گروه بعدی"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.PrevPage.Hint = "گروه قبلی"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdExpensePayments.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdExpensePayments.EmbeddedNavigator.TextStringFormat = "رکورد {0} / {1}"
        Me.grdExpensePayments.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdExpensePayments.Location = New System.Drawing.Point(135, 364)
        Me.grdExpensePayments.MainView = Me.grdviewPayments
        Me.grdExpensePayments.Name = "grdExpensePayments"
        Me.grdExpensePayments.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxIncomeID, Me.RepositoryItemImageComboBoxRecMoneyID, Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEditCheques})
        Me.grdExpensePayments.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdExpensePayments.Size = New System.Drawing.Size(1008, 118)
        Me.grdExpensePayments.TabIndex = 32
        Me.grdExpensePayments.UseEmbeddedNavigator = True
        Me.grdExpensePayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPayments})
        '
        'grdviewPayments
        '
        Me.grdviewPayments.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewPayments.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewPayments.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.Appearance.Row.Options.UseTextOptions = True
        Me.grdviewPayments.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewPayments.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewPayments.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewPayments.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPayments.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewPayments.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpaymentID, Me.colPaymentDate, Me.colPaymentAmount, Me.colPaymentKind, Me.colPaymentReferenceId, Me.grdPaymentAccountId, Me.grdPaymentChequeId, Me.grdPaymentComment, Me.grdRecMoney, Me.grdAccTransfer})
        Me.grdviewPayments.GridControl = Me.grdExpensePayments
        Me.grdviewPayments.GroupPanelText = "گروه بندی بر اساس ستون مورد نظر"
        Me.grdviewPayments.Name = "grdviewPayments"
        Me.grdviewPayments.OptionsFind.ShowCloseButton = False
        Me.grdviewPayments.OptionsPrint.PrintFilterInfo = True
        Me.grdviewPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewPayments.OptionsSelection.MultiSelect = True
        Me.grdviewPayments.OptionsView.ColumnAutoWidth = False
        Me.grdviewPayments.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPayments.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPayments.OptionsView.RowAutoHeight = True
        Me.grdviewPayments.OptionsView.ShowGroupPanel = False
        Me.grdviewPayments.OptionsView.ShowIndicator = False
        Me.grdviewPayments.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPaymentDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpaymentID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colpaymentID
        '
        Me.colpaymentID.FieldName = "Id"
        Me.colpaymentID.Name = "colpaymentID"
        '
        'colPaymentDate
        '
        Me.colPaymentDate.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentDate.Caption = "تاريخ پرداخت"
        Me.colPaymentDate.FieldName = "Date"
        Me.colPaymentDate.MaxWidth = 80
        Me.colPaymentDate.MinWidth = 80
        Me.colPaymentDate.Name = "colPaymentDate"
        Me.colPaymentDate.OptionsColumn.AllowEdit = False
        Me.colPaymentDate.OptionsColumn.AllowFocus = False
        Me.colPaymentDate.OptionsColumn.FixedWidth = True
        Me.colPaymentDate.OptionsColumn.ReadOnly = True
        Me.colPaymentDate.Visible = True
        Me.colPaymentDate.VisibleIndex = 0
        Me.colPaymentDate.Width = 80
        '
        'colPaymentAmount
        '
        Me.colPaymentAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentAmount.Caption = "مقدار"
        Me.colPaymentAmount.DisplayFormat.FormatString = "c0"
        Me.colPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaymentAmount.FieldName = "Amount"
        Me.colPaymentAmount.MinWidth = 100
        Me.colPaymentAmount.Name = "colPaymentAmount"
        Me.colPaymentAmount.OptionsColumn.AllowEdit = False
        Me.colPaymentAmount.OptionsColumn.AllowFocus = False
        Me.colPaymentAmount.OptionsColumn.ReadOnly = True
        Me.colPaymentAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n0}")})
        Me.colPaymentAmount.Visible = True
        Me.colPaymentAmount.VisibleIndex = 1
        Me.colPaymentAmount.Width = 101
        '
        'colPaymentKind
        '
        Me.colPaymentKind.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentKind.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentKind.Caption = "نوع"
        Me.colPaymentKind.FieldName = "KindString"
        Me.colPaymentKind.Name = "colPaymentKind"
        Me.colPaymentKind.OptionsColumn.AllowEdit = False
        Me.colPaymentKind.OptionsColumn.AllowFocus = False
        Me.colPaymentKind.OptionsColumn.FixedWidth = True
        Me.colPaymentKind.OptionsColumn.ReadOnly = True
        Me.colPaymentKind.Visible = True
        Me.colPaymentKind.VisibleIndex = 2
        Me.colPaymentKind.Width = 150
        '
        'colPaymentReferenceId
        '
        Me.colPaymentReferenceId.Caption = "شماره پيگيري"
        Me.colPaymentReferenceId.FieldName = "ReferenceId"
        Me.colPaymentReferenceId.Name = "colPaymentReferenceId"
        Me.colPaymentReferenceId.OptionsColumn.AllowEdit = False
        Me.colPaymentReferenceId.OptionsColumn.AllowFocus = False
        Me.colPaymentReferenceId.OptionsColumn.ReadOnly = True
        Me.colPaymentReferenceId.Visible = True
        Me.colPaymentReferenceId.VisibleIndex = 3
        Me.colPaymentReferenceId.Width = 165
        '
        'grdPaymentAccountId
        '
        Me.grdPaymentAccountId.AppearanceCell.Options.UseTextOptions = True
        Me.grdPaymentAccountId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdPaymentAccountId.Caption = "حساب بانکی"
        Me.grdPaymentAccountId.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.grdPaymentAccountId.FieldName = "AccountId"
        Me.grdPaymentAccountId.Name = "grdPaymentAccountId"
        Me.grdPaymentAccountId.OptionsColumn.AllowEdit = False
        Me.grdPaymentAccountId.OptionsColumn.AllowFocus = False
        Me.grdPaymentAccountId.OptionsColumn.ReadOnly = True
        Me.grdPaymentAccountId.Visible = True
        Me.grdPaymentAccountId.VisibleIndex = 4
        Me.grdPaymentAccountId.Width = 84
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'grdPaymentChequeId
        '
        Me.grdPaymentChequeId.AppearanceCell.Options.UseTextOptions = True
        Me.grdPaymentChequeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdPaymentChequeId.Caption = "شماره چک"
        Me.grdPaymentChequeId.ColumnEdit = Me.RepositoryItemSearchLookUpEditCheques
        Me.grdPaymentChequeId.FieldName = "PaymentCardId"
        Me.grdPaymentChequeId.Name = "grdPaymentChequeId"
        Me.grdPaymentChequeId.OptionsColumn.AllowEdit = False
        Me.grdPaymentChequeId.OptionsColumn.AllowFocus = False
        Me.grdPaymentChequeId.OptionsColumn.ReadOnly = True
        Me.grdPaymentChequeId.Visible = True
        Me.grdPaymentChequeId.VisibleIndex = 5
        Me.grdPaymentChequeId.Width = 120
        '
        'RepositoryItemSearchLookUpEditCheques
        '
        Me.RepositoryItemSearchLookUpEditCheques.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditCheques.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditCheques.DisplayMember = "Serial"
        Me.RepositoryItemSearchLookUpEditCheques.Name = "RepositoryItemSearchLookUpEditCheques"
        Me.RepositoryItemSearchLookUpEditCheques.NullText = ""
        Me.RepositoryItemSearchLookUpEditCheques.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditCheques.View = Me.RepositoryItemSearchLookUpEdit2View
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'grdPaymentComment
        '
        Me.grdPaymentComment.AppearanceCell.Options.UseTextOptions = True
        Me.grdPaymentComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdPaymentComment.Caption = "شرح پرداخت"
        Me.grdPaymentComment.FieldName = "Comment"
        Me.grdPaymentComment.Name = "grdPaymentComment"
        Me.grdPaymentComment.OptionsColumn.AllowEdit = False
        Me.grdPaymentComment.OptionsColumn.AllowFocus = False
        Me.grdPaymentComment.OptionsColumn.ReadOnly = True
        Me.grdPaymentComment.Visible = True
        Me.grdPaymentComment.VisibleIndex = 6
        Me.grdPaymentComment.Width = 334
        '
        'grdRecMoney
        '
        Me.grdRecMoney.Caption = "مرجع وام"
        Me.grdRecMoney.FieldName = "ReceiveMoneyCostId"
        Me.grdRecMoney.Name = "grdRecMoney"
        Me.grdRecMoney.OptionsColumn.AllowEdit = False
        Me.grdRecMoney.OptionsColumn.AllowFocus = False
        Me.grdRecMoney.OptionsColumn.ReadOnly = True
        Me.grdRecMoney.Visible = True
        Me.grdRecMoney.VisibleIndex = 7
        '
        'grdAccTransfer
        '
        Me.grdAccTransfer.Caption = "انتقال حساب"
        Me.grdAccTransfer.FieldName = "AccountTo"
        Me.grdAccTransfer.Name = "grdAccTransfer"
        Me.grdAccTransfer.OptionsColumn.AllowEdit = False
        Me.grdAccTransfer.OptionsColumn.AllowFocus = False
        Me.grdAccTransfer.OptionsColumn.ReadOnly = True
        Me.grdAccTransfer.Visible = True
        Me.grdAccTransfer.VisibleIndex = 8
        '
        'RepositoryItemImageComboBoxIncomeID
        '
        Me.RepositoryItemImageComboBoxIncomeID.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxIncomeID.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxIncomeID.AutoHeight = False
        Me.RepositoryItemImageComboBoxIncomeID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxIncomeID.Name = "RepositoryItemImageComboBoxIncomeID"
        '
        'RepositoryItemImageComboBoxRecMoneyID
        '
        Me.RepositoryItemImageComboBoxRecMoneyID.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxRecMoneyID.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxRecMoneyID.AutoHeight = False
        Me.RepositoryItemImageComboBoxRecMoneyID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxRecMoneyID.Name = "RepositoryItemImageComboBoxRecMoneyID"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(Resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(5, 311)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(129, 26)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "حذف اين هزينه"
        Me.btnDelete.ToolTip = "بازگرداندن هزينه انتخاب شده به حالت قبل"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(Resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(742, 311)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(126, 26)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 3
        Me.btnDocuments.Text = "پيوست اسناد"
        Me.btnDocuments.ToolTip = "فايل هاي مرتبط با اين پرداخت"
        '
        'grdExpenses
        '
        Me.grdExpenses.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdExpenses.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdExpenses.EmbeddedNavigator.TextStringFormat = "رکورد {0} / {1}"
        Me.grdExpenses.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdExpenses.Location = New System.Drawing.Point(5, 5)
        Me.grdExpenses.MainView = Me.grdviewExpense
        Me.grdExpenses.Name = "grdExpenses"
        Me.grdExpenses.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit1, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemImageComboBoxCostType})
        Me.grdExpenses.Size = New System.Drawing.Size(1143, 302)
        Me.grdExpenses.TabIndex = 0
        Me.grdExpenses.UseEmbeddedNavigator = True
        Me.grdExpenses.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewExpense})
        '
        'grdviewExpense
        '
        Me.grdviewExpense.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewExpense.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewExpense.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewExpense.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKind, Me.colTopGroup, Me.colExpesneGroup, Me.colExpenseTypeId, Me.colExpenseValue, Me.colPaid, Me.colPaidValue, Me.colYearMonth, Me.colComment, Me.colStartDate, Me.colFinishDate, Me.colGroupId, Me.colExpId, Me.colGroupUsage, Me.colSubscription, Me.colPayDate, Me.colIsSystematic, Me.colContractor, Me.colProject, Me.colDivided, Me.colDivisionDate, Me.colDividedBySystem, Me.colDivisionDescription, Me.colContractID, Me.colCostKindId, Me.colBranch, Me.colHasAttachments})
        GridFormatRule2.Column = Me.colHasAttachments
        GridFormatRule2.ColumnApplyTo = Me.colExpId
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[HasAttachments]"
        GridFormatRule2.Rule = FormatConditionRuleExpression1
        Me.grdviewExpense.FormatRules.Add(GridFormatRule2)
        Me.grdviewExpense.GridControl = Me.grdExpenses
        Me.grdviewExpense.GroupPanelText = "گروه بندی بر اساس ستون مورد نظر"
        Me.grdviewExpense.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colExpenseValue, "")})
        Me.grdviewExpense.Name = "grdviewExpense"
        Me.grdviewExpense.OptionsFind.AlwaysVisible = True
        Me.grdviewExpense.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewExpense.OptionsFind.ShowCloseButton = False
        Me.grdviewExpense.OptionsPrint.PrintFilterInfo = True
        Me.grdviewExpense.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewExpense.OptionsView.ColumnAutoWidth = False
        Me.grdviewExpense.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewExpense.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewExpense.OptionsView.RowAutoHeight = True
        Me.grdviewExpense.OptionsView.ShowFooter = True
        Me.grdviewExpense.OptionsView.ShowGroupPanel = False
        Me.grdviewExpense.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colYearMonth, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colExpId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colKind
        '
        Me.colKind.Caption = "گروه"
        Me.colKind.ColumnEdit = Me.RepositoryItemImageComboBoxCostType
        Me.colKind.FieldName = "KindId"
        Me.colKind.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colKind.Name = "colKind"
        Me.colKind.OptionsColumn.AllowEdit = False
        Me.colKind.OptionsColumn.ReadOnly = True
        Me.colKind.Visible = True
        Me.colKind.VisibleIndex = 1
        '
        'RepositoryItemImageComboBoxCostType
        '
        Me.RepositoryItemImageComboBoxCostType.AutoHeight = False
        Me.RepositoryItemImageComboBoxCostType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBoxCostType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عادی", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ضمانت", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزينه اضافی", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("علی الحساب", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("وام", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پیش پرداخت", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("درآمد", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سرمایه ای", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تسویه", 9, -1)})
        Me.RepositoryItemImageComboBoxCostType.Name = "RepositoryItemImageComboBoxCostType"
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلی"
        Me.colTopGroup.FieldName = "KindTopGroup"
        Me.colTopGroup.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colTopGroup.MaxWidth = 100
        Me.colTopGroup.MinWidth = 60
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 2
        Me.colTopGroup.Width = 60
        '
        'colExpesneGroup
        '
        Me.colExpesneGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "گروه دوم"
        Me.colExpesneGroup.FieldName = "KindExpenseGroup"
        Me.colExpesneGroup.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colExpesneGroup.MaxWidth = 100
        Me.colExpesneGroup.MinWidth = 60
        Me.colExpesneGroup.Name = "colExpesneGroup"
        Me.colExpesneGroup.OptionsColumn.AllowEdit = False
        Me.colExpesneGroup.OptionsColumn.ReadOnly = True
        Me.colExpesneGroup.Visible = True
        Me.colExpesneGroup.VisibleIndex = 3
        Me.colExpesneGroup.Width = 60
        '
        'colExpenseTypeId
        '
        Me.colExpenseTypeId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseTypeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseTypeId.Caption = "نوع"
        Me.colExpenseTypeId.FieldName = "TypeId"
        Me.colExpenseTypeId.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colExpenseTypeId.MinWidth = 70
        Me.colExpenseTypeId.Name = "colExpenseTypeId"
        Me.colExpenseTypeId.OptionsColumn.AllowEdit = False
        Me.colExpenseTypeId.OptionsColumn.ReadOnly = True
        Me.colExpenseTypeId.Visible = True
        Me.colExpenseTypeId.VisibleIndex = 4
        Me.colExpenseTypeId.Width = 70
        '
        'colExpenseValue
        '
        Me.colExpenseValue.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseValue.Caption = "مقدار"
        Me.colExpenseValue.DisplayFormat.FormatString = "c0"
        Me.colExpenseValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseValue.FieldName = "Amount"
        Me.colExpenseValue.MaxWidth = 150
        Me.colExpenseValue.MinWidth = 80
        Me.colExpenseValue.Name = "colExpenseValue"
        Me.colExpenseValue.OptionsColumn.AllowEdit = False
        Me.colExpenseValue.OptionsColumn.ReadOnly = True
        Me.colExpenseValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n0}")})
        Me.colExpenseValue.Visible = True
        Me.colExpenseValue.VisibleIndex = 6
        Me.colExpenseValue.Width = 80
        '
        'colPaid
        '
        Me.colPaid.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaid.Caption = "تسويه شده"
        Me.colPaid.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colPaid.FieldName = "IsPayed"
        Me.colPaid.Name = "colPaid"
        Me.colPaid.OptionsColumn.AllowEdit = False
        Me.colPaid.OptionsColumn.ReadOnly = True
        Me.colPaid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colPaid.Visible = True
        Me.colPaid.VisibleIndex = 8
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colPaidValue
        '
        Me.colPaidValue.AppearanceCell.Options.UseTextOptions = True
        Me.colPaidValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaidValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaidValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaidValue.Caption = "مقدار تسويه شده"
        Me.colPaidValue.DisplayFormat.FormatString = "c0"
        Me.colPaidValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaidValue.FieldName = "PayedValue"
        Me.colPaidValue.Name = "colPaidValue"
        Me.colPaidValue.OptionsColumn.AllowEdit = False
        Me.colPaidValue.OptionsColumn.ReadOnly = True
        Me.colPaidValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PayedValue", "{0:n0}")})
        Me.colPaidValue.Visible = True
        Me.colPaidValue.VisibleIndex = 7
        '
        'colYearMonth
        '
        Me.colYearMonth.AppearanceCell.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.AppearanceHeader.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.Caption = "سال / ماه"
        Me.colYearMonth.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colYearMonth.FieldName = "YearMonthString"
        Me.colYearMonth.MaxWidth = 84
        Me.colYearMonth.MinWidth = 84
        Me.colYearMonth.Name = "colYearMonth"
        Me.colYearMonth.OptionsColumn.AllowEdit = False
        Me.colYearMonth.OptionsColumn.ReadOnly = True
        Me.colYearMonth.Visible = True
        Me.colYearMonth.VisibleIndex = 5
        Me.colYearMonth.Width = 84
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit2.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیح"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 300
        Me.colComment.MinWidth = 50
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 15
        Me.colComment.Width = 50
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colStartDate
        '
        Me.colStartDate.AppearanceCell.Options.UseTextOptions = True
        Me.colStartDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.Caption = "از تاريخ"
        Me.colStartDate.FieldName = "StartDateSh"
        Me.colStartDate.MaxWidth = 84
        Me.colStartDate.MinWidth = 84
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.OptionsColumn.ReadOnly = True
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 10
        Me.colStartDate.Width = 84
        '
        'colFinishDate
        '
        Me.colFinishDate.AppearanceCell.Options.UseTextOptions = True
        Me.colFinishDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFinishDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colFinishDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFinishDate.Caption = "تا تاريخ"
        Me.colFinishDate.FieldName = "FinishDateSh"
        Me.colFinishDate.MaxWidth = 84
        Me.colFinishDate.MinWidth = 84
        Me.colFinishDate.Name = "colFinishDate"
        Me.colFinishDate.OptionsColumn.AllowEdit = False
        Me.colFinishDate.OptionsColumn.ReadOnly = True
        Me.colFinishDate.Visible = True
        Me.colFinishDate.VisibleIndex = 11
        Me.colFinishDate.Width = 84
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "دسته"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.colGroupId.FieldName = "GroupId"
        Me.colGroupId.MinWidth = 50
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.OptionsColumn.AllowEdit = False
        Me.colGroupId.OptionsColumn.ReadOnly = True
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 16
        Me.colGroupId.Width = 50
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'colGroupUsage
        '
        Me.colGroupUsage.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupUsage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupUsage.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupUsage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupUsage.Caption = "میزان استفاده"
        Me.colGroupUsage.FieldName = "GroupUsage"
        Me.colGroupUsage.MinWidth = 60
        Me.colGroupUsage.Name = "colGroupUsage"
        Me.colGroupUsage.OptionsColumn.AllowEdit = False
        Me.colGroupUsage.OptionsColumn.ReadOnly = True
        Me.colGroupUsage.Visible = True
        Me.colGroupUsage.VisibleIndex = 13
        Me.colGroupUsage.Width = 70
        '
        'colSubscription
        '
        Me.colSubscription.AppearanceCell.Options.UseTextOptions = True
        Me.colSubscription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSubscription.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubscription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubscription.Caption = "حق سرانه"
        Me.colSubscription.DisplayFormat.FormatString = "c0"
        Me.colSubscription.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubscription.FieldName = "SubscriptionAmount"
        Me.colSubscription.MaxWidth = 120
        Me.colSubscription.MinWidth = 80
        Me.colSubscription.Name = "colSubscription"
        Me.colSubscription.OptionsColumn.AllowEdit = False
        Me.colSubscription.OptionsColumn.ReadOnly = True
        Me.colSubscription.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SubscriptionAmount", "{0:n0}")})
        Me.colSubscription.Visible = True
        Me.colSubscription.VisibleIndex = 12
        Me.colSubscription.Width = 80
        '
        'colPayDate
        '
        Me.colPayDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPayDate.Caption = "تاريخ پرداخت"
        Me.colPayDate.FieldName = "PaymentDateSh"
        Me.colPayDate.MaxWidth = 84
        Me.colPayDate.MinWidth = 84
        Me.colPayDate.Name = "colPayDate"
        Me.colPayDate.OptionsColumn.AllowEdit = False
        Me.colPayDate.OptionsColumn.ReadOnly = True
        Me.colPayDate.Visible = True
        Me.colPayDate.VisibleIndex = 9
        Me.colPayDate.Width = 84
        '
        'colIsSystematic
        '
        Me.colIsSystematic.Caption = "IsSystematic"
        Me.colIsSystematic.FieldName = "IsSystematic"
        Me.colIsSystematic.Name = "colIsSystematic"
        '
        'colContractor
        '
        Me.colContractor.Caption = "طرف قرارداد"
        Me.colContractor.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractor
        Me.colContractor.FieldName = "Payee"
        Me.colContractor.Name = "colContractor"
        Me.colContractor.OptionsColumn.AllowEdit = False
        Me.colContractor.OptionsColumn.ReadOnly = True
        Me.colContractor.Visible = True
        Me.colContractor.VisibleIndex = 17
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colProject
        '
        Me.colProject.Caption = "پروژه"
        Me.colProject.FieldName = "ProjectId"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.AllowEdit = False
        Me.colProject.OptionsColumn.ReadOnly = True
        Me.colProject.Visible = True
        Me.colProject.VisibleIndex = 18
        '
        'colDivided
        '
        Me.colDivided.Caption = "تسهیم شده"
        Me.colDivided.FieldName = "IsDivided"
        Me.colDivided.Name = "colDivided"
        Me.colDivided.OptionsColumn.AllowEdit = False
        Me.colDivided.OptionsColumn.AllowFocus = False
        Me.colDivided.OptionsColumn.ReadOnly = True
        Me.colDivided.Visible = True
        Me.colDivided.VisibleIndex = 19
        '
        'colDivisionDate
        '
        Me.colDivisionDate.Caption = "تاريخ تسهيم"
        Me.colDivisionDate.FieldName = "DevideDateString"
        Me.colDivisionDate.Name = "colDivisionDate"
        Me.colDivisionDate.OptionsColumn.AllowEdit = False
        Me.colDivisionDate.OptionsColumn.AllowFocus = False
        Me.colDivisionDate.OptionsColumn.ReadOnly = True
        Me.colDivisionDate.Visible = True
        Me.colDivisionDate.VisibleIndex = 20
        '
        'colDividedBySystem
        '
        Me.colDividedBySystem.Caption = "تسهيم سيستمي"
        Me.colDividedBySystem.FieldName = "IsDevidedToUnit"
        Me.colDividedBySystem.Name = "colDividedBySystem"
        Me.colDividedBySystem.OptionsColumn.AllowEdit = False
        Me.colDividedBySystem.OptionsColumn.AllowFocus = False
        Me.colDividedBySystem.OptionsColumn.ReadOnly = True
        Me.colDividedBySystem.Visible = True
        Me.colDividedBySystem.VisibleIndex = 21
        '
        'colDivisionDescription
        '
        Me.colDivisionDescription.Caption = "شرح تسهيم"
        Me.colDivisionDescription.FieldName = "DevideReason"
        Me.colDivisionDescription.Name = "colDivisionDescription"
        Me.colDivisionDescription.OptionsColumn.AllowEdit = False
        Me.colDivisionDescription.OptionsColumn.AllowFocus = False
        Me.colDivisionDescription.OptionsColumn.ReadOnly = True
        Me.colDivisionDescription.Visible = True
        Me.colDivisionDescription.VisibleIndex = 22
        '
        'colContractID
        '
        Me.colContractID.Caption = "شماره قرارداد"
        Me.colContractID.FieldName = "ContractId"
        Me.colContractID.Name = "colContractID"
        '
        'colCostKindId
        '
        Me.colCostKindId.Caption = "KindId"
        Me.colCostKindId.FieldName = "KindId"
        Me.colCostKindId.Name = "colCostKindId"
        '
        'colBranch
        '
        Me.colBranch.AppearanceHeader.Options.UseTextOptions = True
        Me.colBranch.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBranch.Caption = "شعبه"
        Me.colBranch.FieldName = "BranchTitle"
        Me.colBranch.Name = "colBranch"
        Me.colBranch.OptionsColumn.AllowEdit = False
        Me.colBranch.OptionsColumn.ReadOnly = True
        Me.colBranch.Visible = True
        Me.colBranch.VisibleIndex = 14
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlGroupPayments, Me.EmptySpaceItem1, Me.lciDocuments, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.lciDelete, Me.lciDevideCost, Me.LayoutControlItem8, Me.lciRelatedDues, Me.lciRelatedAssets, Me.LayoutControlItem9})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1153, 534)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdExpenses
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(1147, 306)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlGroupPayments
        '
        Me.LayoutControlGroupPayments.CustomizationFormText = "Layout Group #"
        Me.LayoutControlGroupPayments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem3, Me.EmptySpaceItem3})
        Me.LayoutControlGroupPayments.Location = New System.Drawing.Point(0, 336)
        Me.LayoutControlGroupPayments.Name = "LayoutControlGroupPayments"
        Me.LayoutControlGroupPayments.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroupPayments.Size = New System.Drawing.Size(1147, 150)
        Me.LayoutControlGroupPayments.Text = "پرداختها"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdExpensePayments
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(125, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 170)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1012, 122)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnPrintResid
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(125, 30)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnDeletePayment
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(125, 30)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnEditPayment
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(125, 30)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 90)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem3.Name = "CustomEmptySpaceItem1"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(125, 32)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(133, 306)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(18, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDocuments
        '
        Me.lciDocuments.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDocuments.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.CustomizationFormText = "گزارش"
        Me.lciDocuments.Location = New System.Drawing.Point(737, 306)
        Me.lciDocuments.MaxSize = New System.Drawing.Size(130, 30)
        Me.lciDocuments.MinSize = New System.Drawing.Size(130, 30)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(130, 30)
        Me.lciDocuments.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDocuments.Text = "اسناد"
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnClose
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 486)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(141, 486)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1006, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnPay
        Me.LayoutControlItem7.Location = New System.Drawing.Point(867, 306)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(140, 0)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(140, 26)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(140, 30)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lciDelete
        '
        Me.lciDelete.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDelete.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDelete.Control = Me.btnDelete
        Me.lciDelete.CustomizationFormText = "گزارش"
        Me.lciDelete.Location = New System.Drawing.Point(0, 306)
        Me.lciDelete.MaxSize = New System.Drawing.Size(133, 30)
        Me.lciDelete.MinSize = New System.Drawing.Size(133, 30)
        Me.lciDelete.Name = "lciDelete"
        Me.lciDelete.Size = New System.Drawing.Size(133, 30)
        Me.lciDelete.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDelete.Text = "حذف اين هزينه"
        Me.lciDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDelete.TextVisible = False
        '
        'lciDevideCost
        '
        Me.lciDevideCost.Control = Me.btnDevideCost
        Me.lciDevideCost.Location = New System.Drawing.Point(607, 306)
        Me.lciDevideCost.MaxSize = New System.Drawing.Size(130, 30)
        Me.lciDevideCost.MinSize = New System.Drawing.Size(130, 30)
        Me.lciDevideCost.Name = "lciDevideCost"
        Me.lciDevideCost.Size = New System.Drawing.Size(130, 30)
        Me.lciDevideCost.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDevideCost.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDevideCost.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnPrintCostAndPayments
        Me.LayoutControlItem8.Location = New System.Drawing.Point(427, 306)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(180, 30)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(180, 30)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(180, 30)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'lciRelatedDues
        '
        Me.lciRelatedDues.Control = Me.btnRelatedDues
        Me.lciRelatedDues.Location = New System.Drawing.Point(271, 306)
        Me.lciRelatedDues.MaxSize = New System.Drawing.Size(156, 30)
        Me.lciRelatedDues.MinSize = New System.Drawing.Size(156, 30)
        Me.lciRelatedDues.Name = "lciRelatedDues"
        Me.lciRelatedDues.Size = New System.Drawing.Size(156, 30)
        Me.lciRelatedDues.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRelatedDues.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRelatedDues.TextVisible = False
        Me.lciRelatedDues.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRelatedAssets
        '
        Me.lciRelatedAssets.Control = Me.btnRelatedAssets
        Me.lciRelatedAssets.Location = New System.Drawing.Point(151, 306)
        Me.lciRelatedAssets.MaxSize = New System.Drawing.Size(120, 30)
        Me.lciRelatedAssets.MinSize = New System.Drawing.Size(120, 30)
        Me.lciRelatedAssets.Name = "lciRelatedAssets"
        Me.lciRelatedAssets.Size = New System.Drawing.Size(120, 30)
        Me.lciRelatedAssets.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRelatedAssets.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRelatedAssets.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(1007, 306)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(140, 0)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(140, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(140, 30)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(429, 57)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(708, 40)
        Me.FlyoutPanel1.TabIndex = 88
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
        Me.LabelControl1.Size = New System.Drawing.Size(708, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "LabelControl1"
        '
        'optHazineha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1153, 581)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimumSize = New System.Drawing.Size(750, 354)
        Me.Name = "optHazineha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مديريت درآمد ها ، هزينه ها و ساير معاملات "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PopupMenuEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuDevideCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuMultiplePay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdExpensePayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDevideCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRelatedDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRelatedAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
