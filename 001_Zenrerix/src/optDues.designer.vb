Partial Class optDues
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDues))
        Dim DevExpress_XtraGrid_GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim DevExpress_XtraEditors_FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colPartialPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MultiDuesKindSelector1 = New Zenrerix.MultiDuesKindSelector()
        Me.cmbMonth = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbYears = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkOnlyMonthlyCharges = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbPayStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.UnitSelector1 = New Zenrerix.UnitSelector()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.btnCollapseExpand = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDues = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDues = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDuesDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueKindAsText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainigAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditDueFor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShared = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSystematic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoPenalty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentDeadline = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciDuesDatePeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciToDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciEdit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciOnlyMonthlyCharges = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciYear = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMonthName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMultiDuesKindSelector = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiscount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDueSplit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsertRecurringDues = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMoreInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddCreditToOwner = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintResid = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDiscount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanelOperations = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.FlyoutPanelNoDueSelected = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnResetPenaltyHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbYears.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyMonthlyCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesDatePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOnlyMonthlyCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMultiDuesKindSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanelOperations.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.FlyoutPanelNoDueSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanelNoDueSelected.SuspendLayout()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPartialPaidAmount
        '
        Me.colPartialPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPartialPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colPartialPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartialPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartialPaidAmount.Caption = "مبلغ پرداخت شده جزئی"
        Me.colPartialPaidAmount.DisplayFormat.FormatString = "c0"
        Me.colPartialPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartialPaidAmount.FieldName = "PartialPaidAmount"
        Me.colPartialPaidAmount.MaxWidth = 200
        Me.colPartialPaidAmount.MinWidth = 80
        Me.colPartialPaidAmount.Name = "colPartialPaidAmount"
        Me.colPartialPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPartialPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPartialPaidAmount.OptionsColumn.ReadOnly = True
        Me.colPartialPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", "{0:#,#}")})
        Me.colPartialPaidAmount.Visible = True
        Me.colPartialPaidAmount.VisibleIndex = 8
        Me.colPartialPaidAmount.Width = 80
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.MultiDuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbMonth)
        Me.LayoutControl1.Controls.Add(Me.cmbYears)
        Me.LayoutControl1.Controls.Add(Me.chkOnlyMonthlyCharges)
        Me.LayoutControl1.Controls.Add(Me.cmbPayStatus)
        Me.LayoutControl1.Controls.Add(Me.UnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnCollapseExpand)
        Me.LayoutControl1.Controls.Add(Me.cmbGroupBy)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnList)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPeriod)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.grdDues)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(973, 192, 253, 367)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(927, 496)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MultiDuesKindSelector1
        '
        Me.MultiDuesKindSelector1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiDuesKindSelector1.Appearance.Options.UseFont = True
        Me.MultiDuesKindSelector1.Location = New System.Drawing.Point(779, 31)
        Me.MultiDuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiDuesKindSelector1.Name = "MultiDuesKindSelector1"
        Me.MultiDuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiDuesKindSelector1.Size = New System.Drawing.Size(141, 28)
        Me.MultiDuesKindSelector1.TabIndex = 98
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.Location = New System.Drawing.Point(834, 86)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbMonth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbMonth.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbMonth.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbMonth.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbMonth.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMonth.Properties.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMonth.Size = New System.Drawing.Size(86, 20)
        Me.cmbMonth.StyleController = Me.LayoutControl1
        Me.cmbMonth.TabIndex = 95
        '
        'cmbYears
        '
        Me.cmbYears.EditValue = ""
        Me.cmbYears.Location = New System.Drawing.Point(779, 86)
        Me.cmbYears.Name = "cmbYears"
        Me.cmbYears.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYears.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYears.Size = New System.Drawing.Size(51, 20)
        Me.cmbYears.StyleController = Me.LayoutControl1
        Me.cmbYears.TabIndex = 95
        '
        'chkOnlyMonthlyCharges
        '
        Me.chkOnlyMonthlyCharges.Location = New System.Drawing.Point(779, 63)
        Me.chkOnlyMonthlyCharges.Name = "chkOnlyMonthlyCharges"
        Me.chkOnlyMonthlyCharges.Properties.Caption = "نمایش فقط شارژ های ماهیانه"
        Me.chkOnlyMonthlyCharges.Size = New System.Drawing.Size(141, 19)
        Me.chkOnlyMonthlyCharges.StyleController = Me.LayoutControl1
        Me.chkOnlyMonthlyCharges.TabIndex = 97
        '
        'cmbPayStatus
        '
        Me.cmbPayStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPayStatus.EditValue = CType(4, Byte)
        Me.cmbPayStatus.Location = New System.Drawing.Point(779, 346)
        Me.cmbPayStatus.Name = "cmbPayStatus"
        Me.cmbPayStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت شده کامل", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت شده جزئی", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت نشده", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("محدودیت دار شده", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("8", CType(3, Byte), -1)})
        Me.cmbPayStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPayStatus.Size = New System.Drawing.Size(141, 20)
        Me.cmbPayStatus.StyleController = Me.LayoutControl1
        Me.cmbPayStatus.TabIndex = 94
        '
        'UnitSelector1
        '
        Me.UnitSelector1.CanClear = True
        Me.UnitSelector1.EditValue = 0
        Me.UnitSelector1.Location = New System.Drawing.Point(779, 190)
        Me.UnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.UnitSelector1.Name = "UnitSelector1"
        Me.UnitSelector1.ReadOnly = False
        Me.UnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UnitSelector1.Size = New System.Drawing.Size(141, 28)
        Me.UnitSelector1.TabIndex = 96
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(779, 134)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 22)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(141, 28)
        Me.PersonSelector1.TabIndex = 95
        Me.PersonSelector1.WithUnknown = False
        '
        'btnCollapseExpand
        '
        Me.btnCollapseExpand.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCollapseExpand.Image = CType(resources.GetObject("btnCollapseExpand.Image"), System.Drawing.Image)
        Me.btnCollapseExpand.Location = New System.Drawing.Point(157, 451)
        Me.btnCollapseExpand.Name = "btnCollapseExpand"
        Me.btnCollapseExpand.Size = New System.Drawing.Size(24, 22)
        Me.btnCollapseExpand.StyleController = Me.LayoutControl1
        Me.btnCollapseExpand.TabIndex = 91
        Me.btnCollapseExpand.ToolTip = "گسترش/جمع کردن گروه ها"
        '
        'cmbGroupBy
        '
        Me.cmbGroupBy.EditValue = "کد واحد"
        Me.cmbGroupBy.Location = New System.Drawing.Point(185, 451)
        Me.cmbGroupBy.Name = "cmbGroupBy"
        Me.cmbGroupBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupBy.Properties.DropDownRows = 8
        Me.cmbGroupBy.Properties.Items.AddRange(New Object() {"صاحب واحد", "کد واحد", "دریافت کننده", "کد واحد", "گروه واحد", "سرفصل هزینه"})
        Me.cmbGroupBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupBy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbGroupBy.Size = New System.Drawing.Size(87, 20)
        Me.cmbGroupBy.StyleController = Me.LayoutControl1
        Me.cmbGroupBy.TabIndex = 91
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(559, 451)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(101, 38)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "حذف عوارض"
        Me.btnDelete.ToolTip = "حذف کردن عوارض انتخاب شده"
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(779, 370)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(141, 38)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 85
        Me.btnList.Text = "نمایش عوارض"
        '
        'PersianDatePickerTo
        '
        Me.PersianDatePickerTo.EnterMoveNextControl = False
        Me.PersianDatePickerTo.LoadEmpty = False
        Me.PersianDatePickerTo.Location = New System.Drawing.Point(779, 296)
        Me.PersianDatePickerTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerTo.Name = "PersianDatePickerTo"
        Me.PersianDatePickerTo.ReadOnly = False
        Me.PersianDatePickerTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTo.Serial = "28"
        Me.PersianDatePickerTo.Size = New System.Drawing.Size(130, 30)
        Me.PersianDatePickerTo.TabIndex = 64
        '
        'PersianDatePickerFrom
        '
        Me.PersianDatePickerFrom.EnterMoveNextControl = False
        Me.PersianDatePickerFrom.LoadEmpty = False
        Me.PersianDatePickerFrom.Location = New System.Drawing.Point(779, 262)
        Me.PersianDatePickerFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerFrom.Name = "PersianDatePickerFrom"
        Me.PersianDatePickerFrom.ReadOnly = False
        Me.PersianDatePickerFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFrom.Serial = "28"
        Me.PersianDatePickerFrom.Size = New System.Drawing.Size(129, 30)
        Me.PersianDatePickerFrom.TabIndex = 64
        '
        'cmbPeriod
        '
        Me.cmbPeriod.EditValue = "ماهیانه"
        Me.cmbPeriod.Location = New System.Drawing.Point(779, 238)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPeriod.Properties.DropDownRows = 8
        Me.cmbPeriod.Properties.Items.AddRange(New Object() {"ساعتی", "روزانه", "هفتگی", "ماهیانه", "دو ماه یکبار", "سه ماه یکبار", "6 ماه یکبار", "سالیانه"})
        Me.cmbPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPeriod.Size = New System.Drawing.Size(141, 20)
        Me.cmbPeriod.StyleController = Me.LayoutControl1
        Me.cmbPeriod.TabIndex = 29
        '
        'btnEdit
        '
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(664, 451)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(111, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "ویرایش"
        '
        'grdDues
        '
        Me.grdDues.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Hint = "افزودن قبض جدید و واریز"
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغوکردن ویرایش"
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره تغییرات"
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.First.Hint = "اولین قبض"
        Me.grdDues.EmbeddedNavigator.Buttons.Last.Hint = "آخرین قبض"
        Me.grdDues.EmbeddedNavigator.Buttons.Next.Hint = "قبض بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.NextPage.Hint = "5 قبض بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.Prev.Hint = "قبض قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.PrevPage.Hint = "5 قبض قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Hint = "حذف کردن قبض"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDues.EmbeddedNavigator.TextStringFormat = "قبض {0} از {1}"
        Me.grdDues.Location = New System.Drawing.Point(7, 7)
        Me.grdDues.MainView = Me.grdviewDues
        Me.grdDues.Name = "grdDues"
        Me.grdDues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditDueFor})
        Me.grdDues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdDues.Size = New System.Drawing.Size(768, 440)
        Me.grdDues.TabIndex = 13
        Me.grdDues.UseEmbeddedNavigator = True
        Me.grdDues.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDues})
        '
        'grdviewDues
        '
        Me.grdviewDues.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grdviewDues.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDuesDate, Me.colMoney, Me.colPaid, Me.colUnitGroupName, Me.colUnitName, Me.colDatePay, Me.colDueKindAsText, Me.colPartialPaidAmount, Me.colRemainigAmount, Me.colGroupId, Me.colComment, Me.colPersonID, Me.colID, Me.colShared, Me.colAdditionalTitle, Me.colDuesKindId, Me.colUnitIdnew, Me.colDuesTypeId, Me.colPersonName, Me.colPaidAmount, Me.colIsSystematic, Me.colNoPenalty, Me.colCostID, Me.colPaymentDeadline})
        DevExpress_XtraGrid_GridFormatRule1.Column = Me.colPartialPaidAmount
        DevExpress_XtraGrid_GridFormatRule1.Name = "Format0"
        DevExpress_XtraEditors_FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DevExpress_XtraEditors_FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        DevExpress_XtraEditors_FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        DevExpress_XtraEditors_FormatConditionRuleValue1.Expression = "0"
        DevExpress_XtraGrid_GridFormatRule1.Rule = DevExpress_XtraEditors_FormatConditionRuleValue1
        Me.grdviewDues.FormatRules.Add(DevExpress_XtraGrid_GridFormatRule1)
        Me.grdviewDues.GridControl = Me.grdDues
        Me.grdviewDues.GroupCount = 1
        Me.grdviewDues.GroupPanelText = "دسته بندی"
        Me.grdviewDues.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", Nothing, "{0:#,#}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", Nothing, "{0:#,#}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", Nothing, "{0:#,#}")})
        Me.grdviewDues.Name = "grdviewDues"
        Me.grdviewDues.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdviewDues.OptionsFind.AlwaysVisible = True
        Me.grdviewDues.OptionsFind.FindNullPrompt = "مقداری برای جستجو در نظر نگرفته اید :|"
        Me.grdviewDues.OptionsFind.ShowCloseButton = False
        Me.grdviewDues.OptionsPrint.ExpandAllGroups = False
        Me.grdviewDues.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDues.OptionsSelection.MultiSelect = True
        Me.grdviewDues.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewDues.OptionsSelection.ResetSelectionClickOutsideCheckboxSelector = True
        Me.grdviewDues.OptionsView.ColumnAutoWidth = False
        Me.grdviewDues.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDues.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDues.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office
        Me.grdviewDues.OptionsView.RowAutoHeight = True
        Me.grdviewDues.OptionsView.ShowFooter = True
        Me.grdviewDues.OptionsView.ShowGroupedColumns = True
        Me.grdviewDues.OptionsView.ShowGroupPanel = False
        Me.grdviewDues.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDuesDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDuesDate
        '
        Me.colDuesDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colDuesDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.Caption = "تاریخ قبض"
        Me.colDuesDate.FieldName = "PersianDuesDate"
        Me.colDuesDate.MaxWidth = 84
        Me.colDuesDate.MinWidth = 84
        Me.colDuesDate.Name = "colDuesDate"
        Me.colDuesDate.OptionsColumn.AllowEdit = False
        Me.colDuesDate.OptionsColumn.AllowFocus = False
        Me.colDuesDate.OptionsColumn.ReadOnly = True
        Me.colDuesDate.Width = 84
        '
        'colMoney
        '
        Me.colMoney.AppearanceCell.Options.UseTextOptions = True
        Me.colMoney.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colMoney.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoney.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoney.Caption = "مبلغ قبض"
        Me.colMoney.DisplayFormat.FormatString = "c0"
        Me.colMoney.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMoney.FieldName = "Money"
        Me.colMoney.MaxWidth = 200
        Me.colMoney.MinWidth = 80
        Me.colMoney.Name = "colMoney"
        Me.colMoney.OptionsColumn.AllowEdit = False
        Me.colMoney.OptionsColumn.AllowFocus = False
        Me.colMoney.OptionsColumn.ReadOnly = True
        Me.colMoney.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", "{0:#,#}")})
        Me.colMoney.Visible = True
        Me.colMoney.VisibleIndex = 7
        Me.colMoney.Width = 80
        '
        'colPaid
        '
        Me.colPaid.AppearanceCell.Options.UseTextOptions = True
        Me.colPaid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPaid.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colPaid.AppearanceHeader.Options.UseFont = True
        Me.colPaid.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaid.Caption = "تسویه شده؟"
        Me.colPaid.FieldName = "Paid"
        Me.colPaid.MaxWidth = 250
        Me.colPaid.MinWidth = 64
        Me.colPaid.Name = "colPaid"
        Me.colPaid.OptionsColumn.AllowEdit = False
        Me.colPaid.OptionsColumn.AllowFocus = False
        Me.colPaid.OptionsColumn.ReadOnly = True
        Me.colPaid.Visible = True
        Me.colPaid.VisibleIndex = 10
        Me.colPaid.Width = 64
        '
        'colUnitGroupName
        '
        Me.colUnitGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitGroupName.Caption = "گروه واحد"
        Me.colUnitGroupName.FieldName = "UnitGroupName"
        Me.colUnitGroupName.Name = "colUnitGroupName"
        Me.colUnitGroupName.OptionsColumn.AllowEdit = False
        Me.colUnitGroupName.OptionsColumn.AllowFocus = False
        Me.colUnitGroupName.OptionsColumn.ReadOnly = True
        Me.colUnitGroupName.Visible = True
        Me.colUnitGroupName.VisibleIndex = 2
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "کد واحد"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.MaxWidth = 60
        Me.colUnitName.MinWidth = 60
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 3
        Me.colUnitName.Width = 60
        '
        'colDatePay
        '
        Me.colDatePay.AppearanceCell.Options.UseTextOptions = True
        Me.colDatePay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDatePay.AppearanceHeader.Options.UseTextOptions = True
        Me.colDatePay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDatePay.Caption = "تاریخ تسویه"
        Me.colDatePay.FieldName = "DatePay"
        Me.colDatePay.MaxWidth = 84
        Me.colDatePay.MinWidth = 84
        Me.colDatePay.Name = "colDatePay"
        Me.colDatePay.OptionsColumn.AllowEdit = False
        Me.colDatePay.OptionsColumn.AllowFocus = False
        Me.colDatePay.OptionsColumn.ReadOnly = True
        Me.colDatePay.Visible = True
        Me.colDatePay.VisibleIndex = 11
        Me.colDatePay.Width = 84
        '
        'colDueKindAsText
        '
        Me.colDueKindAsText.AppearanceHeader.Options.UseTextOptions = True
        Me.colDueKindAsText.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDueKindAsText.Caption = "نوع عوارض"
        Me.colDueKindAsText.FieldName = "DueKindAsText"
        Me.colDueKindAsText.MaxWidth = 300
        Me.colDueKindAsText.MinWidth = 80
        Me.colDueKindAsText.Name = "colDueKindAsText"
        Me.colDueKindAsText.OptionsColumn.AllowEdit = False
        Me.colDueKindAsText.OptionsColumn.AllowFocus = False
        Me.colDueKindAsText.OptionsColumn.ReadOnly = True
        Me.colDueKindAsText.Visible = True
        Me.colDueKindAsText.VisibleIndex = 5
        Me.colDueKindAsText.Width = 80
        '
        'colRemainigAmount
        '
        Me.colRemainigAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colRemainigAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainigAmount.Caption = "مانده قابل پرداخت"
        Me.colRemainigAmount.DisplayFormat.FormatString = "c0"
        Me.colRemainigAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainigAmount.FieldName = "RemainigAmount"
        Me.colRemainigAmount.MaxWidth = 200
        Me.colRemainigAmount.MinWidth = 80
        Me.colRemainigAmount.Name = "colRemainigAmount"
        Me.colRemainigAmount.OptionsColumn.AllowEdit = False
        Me.colRemainigAmount.OptionsColumn.AllowFocus = False
        Me.colRemainigAmount.OptionsColumn.ReadOnly = True
        Me.colRemainigAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", "{0:#,#}")})
        Me.colRemainigAmount.Visible = True
        Me.colRemainigAmount.VisibleIndex = 9
        Me.colRemainigAmount.Width = 80
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "گروه"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.colGroupId.FieldName = "GroupId"
        Me.colGroupId.MaxWidth = 200
        Me.colGroupId.MinWidth = 80
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.OptionsColumn.AllowEdit = False
        Me.colGroupId.OptionsColumn.AllowFocus = False
        Me.colGroupId.OptionsColumn.ReadOnly = True
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 15
        Me.colGroupId.Width = 80
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "شرح"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 400
        Me.colComment.MinWidth = 40
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 14
        Me.colComment.Width = 40
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "دریافت کننده"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditDueFor
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemSearchLookUpEditDueFor
        '
        Me.RepositoryItemSearchLookUpEditDueFor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditDueFor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditDueFor.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditDueFor.Name = "RepositoryItemSearchLookUpEditDueFor"
        Me.RepositoryItemSearchLookUpEditDueFor.NullText = ""
        Me.RepositoryItemSearchLookUpEditDueFor.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditDueFor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colID.Caption = "شناسه"
        Me.colID.FieldName = "ID"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 1
        Me.colID.Width = 40
        '
        'colShared
        '
        Me.colShared.Caption = "مشترک؟"
        Me.colShared.FieldName = "ShareOption"
        Me.colShared.MaxWidth = 56
        Me.colShared.MinWidth = 56
        Me.colShared.Name = "colShared"
        Me.colShared.OptionsColumn.AllowEdit = False
        Me.colShared.OptionsColumn.AllowFocus = False
        Me.colShared.OptionsColumn.ReadOnly = True
        Me.colShared.Visible = True
        Me.colShared.VisibleIndex = 16
        Me.colShared.Width = 56
        '
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.Caption = "توضیحات اضافی کنسل کردن"
        Me.colAdditionalTitle.FieldName = "AdditionalTitleCancel"
        Me.colAdditionalTitle.MinWidth = 80
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.OptionsColumn.AllowEdit = False
        Me.colAdditionalTitle.OptionsColumn.AllowFocus = False
        Me.colAdditionalTitle.OptionsColumn.ReadOnly = True
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 6
        Me.colAdditionalTitle.Width = 80
        '
        'colDuesKindId
        '
        Me.colDuesKindId.Caption = "DuesKindId"
        Me.colDuesKindId.FieldName = "DuesKindId"
        Me.colDuesKindId.Name = "colDuesKindId"
        Me.colDuesKindId.OptionsColumn.AllowEdit = False
        Me.colDuesKindId.OptionsColumn.AllowFocus = False
        Me.colDuesKindId.OptionsColumn.ReadOnly = True
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.Caption = "UnitId"
        Me.colUnitIdnew.FieldName = "UnitId"
        Me.colUnitIdnew.Name = "colUnitIdnew"
        Me.colUnitIdnew.OptionsColumn.AllowEdit = False
        Me.colUnitIdnew.OptionsColumn.AllowFocus = False
        Me.colUnitIdnew.OptionsColumn.ReadOnly = True
        '
        'colDuesTypeId
        '
        Me.colDuesTypeId.Caption = "DuesTypeId"
        Me.colDuesTypeId.FieldName = "DuesTypeId"
        Me.colDuesTypeId.Name = "colDuesTypeId"
        Me.colDuesTypeId.OptionsColumn.AllowEdit = False
        Me.colDuesTypeId.OptionsColumn.AllowFocus = False
        Me.colDuesTypeId.OptionsColumn.ReadOnly = True
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "دریافت کننده"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.MinWidth = 50
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 4
        Me.colPersonName.Width = 54
        '
        'colPaidAmount
        '
        Me.colPaidAmount.Caption = "مبلغ پرداخت شده کامل"
        Me.colPaidAmount.FieldName = "PaidAmount"
        Me.colPaidAmount.Name = "colPaidAmount"
        Me.colPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPaidAmount.OptionsColumn.ReadOnly = True
        '
        'colIsSystematic
        '
        Me.colIsSystematic.Caption = "ثبت سیستماتیک"
        Me.colIsSystematic.FieldName = "IsSystematic"
        Me.colIsSystematic.MaxWidth = 52
        Me.colIsSystematic.MinWidth = 52
        Me.colIsSystematic.Name = "colIsSystematic"
        Me.colIsSystematic.OptionsColumn.AllowEdit = False
        Me.colIsSystematic.OptionsColumn.AllowFocus = False
        Me.colIsSystematic.OptionsColumn.ReadOnly = True
        Me.colIsSystematic.Visible = True
        Me.colIsSystematic.VisibleIndex = 17
        Me.colIsSystematic.Width = 52
        '
        'colNoPenalty
        '
        Me.colNoPenalty.Caption = "بدون جریمه؟"
        Me.colNoPenalty.FieldName = "NoPenalty"
        Me.colNoPenalty.MaxWidth = 70
        Me.colNoPenalty.MinWidth = 70
        Me.colNoPenalty.Name = "colNoPenalty"
        Me.colNoPenalty.OptionsColumn.AllowEdit = False
        Me.colNoPenalty.OptionsColumn.AllowFocus = False
        Me.colNoPenalty.OptionsColumn.ReadOnly = True
        Me.colNoPenalty.Visible = True
        Me.colNoPenalty.VisibleIndex = 13
        Me.colNoPenalty.Width = 70
        '
        'colCostID
        '
        Me.colCostID.Caption = "سرفصل هزینه"
        Me.colCostID.FieldName = "CostId"
        Me.colCostID.MaxWidth = 74
        Me.colCostID.MinWidth = 74
        Me.colCostID.Name = "colCostID"
        Me.colCostID.OptionsColumn.AllowEdit = False
        Me.colCostID.OptionsColumn.AllowFocus = False
        Me.colCostID.OptionsColumn.ReadOnly = True
        Me.colCostID.Visible = True
        Me.colCostID.VisibleIndex = 18
        Me.colCostID.Width = 74
        '
        'colPaymentDeadline
        '
        Me.colPaymentDeadline.Caption = "مهلت پرداخت"
        Me.colPaymentDeadline.FieldName = "PaymentDeadline"
        Me.colPaymentDeadline.MaxWidth = 84
        Me.colPaymentDeadline.MinWidth = 84
        Me.colPaymentDeadline.Name = "colPaymentDeadline"
        Me.colPaymentDeadline.OptionsColumn.AllowEdit = False
        Me.colPaymentDeadline.OptionsColumn.AllowFocus = False
        Me.colPaymentDeadline.OptionsColumn.ReadOnly = True
        Me.colPaymentDeadline.Visible = True
        Me.colPaymentDeadline.VisibleIndex = 12
        Me.colPaymentDeadline.Width = 84
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(7, 451)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "رفتن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDuesDatePeriod, Me.lciFromDate, Me.lciToDate, Me.LayoutControlItem11, Me.EmptySpaceItem4, Me.LayoutControlItem22, Me.LayoutControlItem21, Me.LayoutControlItem15, Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.lciEdit, Me.lciDelete, Me.lciGroupBy, Me.LayoutControlItem25, Me.LayoutControlItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem5, Me.lciOnlyMonthlyCharges, Me.lciYear, Me.lciMonthName, Me.lciMultiDuesKindSelector})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(927, 496)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciDuesDatePeriod
        '
        Me.lciDuesDatePeriod.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDuesDatePeriod.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lciDuesDatePeriod.Control = Me.cmbPeriod
        Me.lciDuesDatePeriod.Location = New System.Drawing.Point(772, 215)
        Me.lciDuesDatePeriod.Name = "lciDuesDatePeriod"
        Me.lciDuesDatePeriod.Size = New System.Drawing.Size(145, 40)
        Me.lciDuesDatePeriod.Text = "دوره قبض گیری"
        Me.lciDuesDatePeriod.TextLocation = DevExpress.Utils.Locations.Top
        Me.lciDuesDatePeriod.TextSize = New System.Drawing.Size(87, 13)
        '
        'lciFromDate
        '
        Me.lciFromDate.Control = Me.PersianDatePickerFrom
        Me.lciFromDate.Location = New System.Drawing.Point(772, 255)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(145, 34)
        Me.lciFromDate.Text = "از"
        Me.lciFromDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciFromDate.TextSize = New System.Drawing.Size(7, 13)
        Me.lciFromDate.TextToControlDistance = 5
        Me.lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciToDate
        '
        Me.lciToDate.Control = Me.PersianDatePickerTo
        Me.lciToDate.Location = New System.Drawing.Point(772, 289)
        Me.lciToDate.Name = "lciToDate"
        Me.lciToDate.Size = New System.Drawing.Size(145, 34)
        Me.lciToDate.Text = "تا"
        Me.lciToDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciToDate.TextSize = New System.Drawing.Size(6, 13)
        Me.lciToDate.TextToControlDistance = 5
        Me.lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnList
        Me.LayoutControlItem11.Location = New System.Drawing.Point(772, 363)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(145, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(772, 405)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(145, 39)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem22.Control = Me.PersonSelector1
        Me.LayoutControlItem22.Location = New System.Drawing.Point(772, 103)
        Me.LayoutControlItem22.MaxSize = New System.Drawing.Size(0, 56)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(91, 56)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(145, 56)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.Text = "دریافت کننده"
        Me.LayoutControlItem22.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(87, 21)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.AppearanceItemCaption.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LayoutControlItem21.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem21.Control = Me.UnitSelector1
        Me.LayoutControlItem21.Location = New System.Drawing.Point(772, 159)
        Me.LayoutControlItem21.MaxSize = New System.Drawing.Size(0, 56)
        Me.LayoutControlItem21.MinSize = New System.Drawing.Size(91, 56)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(145, 56)
        Me.LayoutControlItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem21.Text = "کد واحد"
        Me.LayoutControlItem21.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(87, 21)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.cmbPayStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(772, 323)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(145, 40)
        Me.LayoutControlItem15.Text = "نمایش قبوض پرداخت شده"
        Me.LayoutControlItem15.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(87, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdDues
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(772, 444)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(359, 444)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(193, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciEdit
        '
        Me.lciEdit.Control = Me.btnEdit
        Me.lciEdit.CustomizationFormText = "btnDelete"
        Me.lciEdit.Location = New System.Drawing.Point(657, 444)
        Me.lciEdit.Name = "lciEdit"
        Me.lciEdit.Size = New System.Drawing.Size(115, 42)
        Me.lciEdit.TextSize = New System.Drawing.Size(0, 0)
        Me.lciEdit.TextVisible = False
        '
        'lciDelete
        '
        Me.lciDelete.Control = Me.btnDelete
        Me.lciDelete.Location = New System.Drawing.Point(552, 444)
        Me.lciDelete.Name = "lciDelete"
        Me.lciDelete.Size = New System.Drawing.Size(105, 42)
        Me.lciDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDelete.TextVisible = False
        '
        'lciGroupBy
        '
        Me.lciGroupBy.Control = Me.cmbGroupBy
        Me.lciGroupBy.Location = New System.Drawing.Point(178, 444)
        Me.lciGroupBy.MaxSize = New System.Drawing.Size(181, 24)
        Me.lciGroupBy.MinSize = New System.Drawing.Size(181, 24)
        Me.lciGroupBy.Name = "lciGroupBy"
        Me.lciGroupBy.Size = New System.Drawing.Size(181, 42)
        Me.lciGroupBy.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciGroupBy.Text = "گروه بندی بر اساس"
        Me.lciGroupBy.TextSize = New System.Drawing.Size(87, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.btnCollapseExpand
        Me.LayoutControlItem25.Location = New System.Drawing.Point(150, 444)
        Me.LayoutControlItem25.MaxSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem25.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(28, 42)
        Me.LayoutControlItem25.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 444)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(101, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(101, 444)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(49, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(772, 444)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(145, 42)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciOnlyMonthlyCharges
        '
        Me.lciOnlyMonthlyCharges.Control = Me.chkOnlyMonthlyCharges
        Me.lciOnlyMonthlyCharges.Location = New System.Drawing.Point(772, 56)
        Me.lciOnlyMonthlyCharges.Name = "lciOnlyMonthlyCharges"
        Me.lciOnlyMonthlyCharges.Size = New System.Drawing.Size(145, 23)
        Me.lciOnlyMonthlyCharges.TextSize = New System.Drawing.Size(0, 0)
        Me.lciOnlyMonthlyCharges.TextVisible = False
        '
        'lciYear
        '
        Me.lciYear.Control = Me.cmbYears
        Me.lciYear.Enabled = False
        Me.lciYear.Location = New System.Drawing.Point(772, 79)
        Me.lciYear.Name = "lciYear"
        Me.lciYear.Size = New System.Drawing.Size(55, 24)
        Me.lciYear.TextSize = New System.Drawing.Size(0, 0)
        Me.lciYear.TextVisible = False
        '
        'lciMonthName
        '
        Me.lciMonthName.Control = Me.cmbMonth
        Me.lciMonthName.Enabled = False
        Me.lciMonthName.Location = New System.Drawing.Point(827, 79)
        Me.lciMonthName.Name = "lciMonthName"
        Me.lciMonthName.Size = New System.Drawing.Size(90, 24)
        Me.lciMonthName.TextSize = New System.Drawing.Size(0, 0)
        Me.lciMonthName.TextVisible = False
        '
        'lciMultiDuesKindSelector
        '
        Me.lciMultiDuesKindSelector.AppearanceItemCaption.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lciMultiDuesKindSelector.AppearanceItemCaption.Options.UseFont = True
        Me.lciMultiDuesKindSelector.Control = Me.MultiDuesKindSelector1
        Me.lciMultiDuesKindSelector.Location = New System.Drawing.Point(772, 0)
        Me.lciMultiDuesKindSelector.MaxSize = New System.Drawing.Size(0, 56)
        Me.lciMultiDuesKindSelector.MinSize = New System.Drawing.Size(91, 56)
        Me.lciMultiDuesKindSelector.Name = "lciMultiDuesKindSelector"
        Me.lciMultiDuesKindSelector.Size = New System.Drawing.Size(145, 56)
        Me.lciMultiDuesKindSelector.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciMultiDuesKindSelector.Text = "نوع عوارض"
        Me.lciMultiDuesKindSelector.TextLocation = DevExpress.Utils.Locations.Top
        Me.lciMultiDuesKindSelector.TextSize = New System.Drawing.Size(87, 21)
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(4, 300)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(228, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "پرینت"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnResetPenaltyHistory)
        Me.LayoutControl2.Controls.Add(Me.btnReport)
        Me.LayoutControl2.Controls.Add(Me.btnDiscount)
        Me.LayoutControl2.Controls.Add(Me.btnDueSplit)
        Me.LayoutControl2.Controls.Add(Me.btnInsertRecurringDues)
        Me.LayoutControl2.Controls.Add(Me.btnMoreInfo)
        Me.LayoutControl2.Controls.Add(Me.btnAddCreditToOwner)
        Me.LayoutControl2.Controls.Add(Me.btnDocuments)
        Me.LayoutControl2.Controls.Add(Me.btnPrintResid)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(349, 219, 450, 400)
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(236, 469)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Appearance.Options.UseTextOptions = True
        Me.btnReport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReport.Image = CType(resources.GetObject("btnReport.Image"), System.Drawing.Image)
        Me.btnReport.Location = New System.Drawing.Point(4, 384)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(228, 38)
        Me.btnReport.StyleController = Me.LayoutControl2
        Me.btnReport.TabIndex = 97
        Me.btnReport.Text = "گزارش"
        '
        'btnDiscount
        '
        Me.btnDiscount.Appearance.Options.UseTextOptions = True
        Me.btnDiscount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDiscount.Image = CType(resources.GetObject("btnDiscount.Image"), System.Drawing.Image)
        Me.btnDiscount.Location = New System.Drawing.Point(4, 88)
        Me.btnDiscount.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDiscount.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDiscount.Name = "btnDiscount"
        Me.btnDiscount.Size = New System.Drawing.Size(228, 38)
        Me.btnDiscount.StyleController = Me.LayoutControl2
        Me.btnDiscount.TabIndex = 97
        Me.btnDiscount.Text = "تخفیف"
        '
        'btnDueSplit
        '
        Me.btnDueSplit.Appearance.Options.UseTextOptions = True
        Me.btnDueSplit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDueSplit.Image = CType(resources.GetObject("btnDueSplit.Image"), System.Drawing.Image)
        Me.btnDueSplit.Location = New System.Drawing.Point(4, 130)
        Me.btnDueSplit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDueSplit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDueSplit.Name = "btnDueSplit"
        Me.btnDueSplit.Size = New System.Drawing.Size(228, 38)
        Me.btnDueSplit.StyleController = Me.LayoutControl2
        Me.btnDueSplit.TabIndex = 96
        Me.btnDueSplit.Text = "تفکیک قبض"
        '
        'btnInsertRecurringDues
        '
        Me.btnInsertRecurringDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsertRecurringDues.Appearance.Options.UseTextOptions = True
        Me.btnInsertRecurringDues.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnInsertRecurringDues.Image = CType(resources.GetObject("btnInsertRecurringDues.Image"), System.Drawing.Image)
        Me.btnInsertRecurringDues.Location = New System.Drawing.Point(4, 342)
        Me.btnInsertRecurringDues.Name = "btnInsertRecurringDues"
        Me.btnInsertRecurringDues.Size = New System.Drawing.Size(228, 38)
        Me.btnInsertRecurringDues.StyleController = Me.LayoutControl2
        Me.btnInsertRecurringDues.TabIndex = 96
        Me.btnInsertRecurringDues.Text = "بروزرسانی عوارض تکراری"
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoreInfo.Appearance.Options.UseTextOptions = True
        Me.btnMoreInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnMoreInfo.Image = CType(resources.GetObject("btnMoreInfo.Image"), System.Drawing.Image)
        Me.btnMoreInfo.Location = New System.Drawing.Point(4, 4)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(228, 38)
        Me.btnMoreInfo.StyleController = Me.LayoutControl2
        Me.btnMoreInfo.TabIndex = 92
        Me.btnMoreInfo.Text = "اپراتورها"
        '
        'btnAddCreditToOwner
        '
        Me.btnAddCreditToOwner.Appearance.Options.UseTextOptions = True
        Me.btnAddCreditToOwner.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddCreditToOwner.Image = CType(resources.GetObject("btnAddCreditToOwner.Image"), System.Drawing.Image)
        Me.btnAddCreditToOwner.Location = New System.Drawing.Point(4, 172)
        Me.btnAddCreditToOwner.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAddCreditToOwner.Name = "btnAddCreditToOwner"
        Me.btnAddCreditToOwner.Size = New System.Drawing.Size(228, 38)
        Me.btnAddCreditToOwner.StyleController = Me.LayoutControl2
        Me.btnAddCreditToOwner.TabIndex = 92
        Me.btnAddCreditToOwner.Text = "افزایش اعتبار"
        Me.btnAddCreditToOwner.ToolTip = "افزایش اعتبار به واحد جهت پرداخت شارژ ها"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(4, 46)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(228, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl2
        Me.btnDocuments.TabIndex = 95
        Me.btnDocuments.Text = "تسویه و پرداخت شارژ"
        Me.btnDocuments.ToolTip = "تسویه و پرداخت شارژ"
        '
        'btnPrintResid
        '
        Me.btnPrintResid.Appearance.Options.UseTextOptions = True
        Me.btnPrintResid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintResid.Image = CType(resources.GetObject("btnPrintResid.Image"), System.Drawing.Image)
        Me.btnPrintResid.Location = New System.Drawing.Point(4, 256)
        Me.btnPrintResid.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPrintResid.Name = "btnPrintResid"
        Me.btnPrintResid.Size = New System.Drawing.Size(228, 38)
        Me.btnPrintResid.StyleController = Me.LayoutControl2
        Me.btnPrintResid.TabIndex = 92
        Me.btnPrintResid.Text = "چاپ رسید"
        Me.btnPrintResid.ToolTip = "چاپ رسید"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDocuments, Me.EmptySpaceItem2, Me.LayoutControlItem20, Me.LayoutControlItem13, Me.SimpleSeparator1, Me.LayoutControlItem4, Me.LayoutControlItem17, Me.LayoutControlItem16, Me.LayoutControlItem9, Me.lciDiscount, Me.LayoutControlItem23, Me.LayoutControlItem3})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(236, 469)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lciDocuments
        '
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.Location = New System.Drawing.Point(0, 42)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(232, 42)
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 422)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(232, 43)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnDueSplit
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnAddCreditToOwner
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(0, 294)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(232, 2)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnPrint
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 296)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnInsertRecurringDues
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 338)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnMoreInfo
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnPrintResid
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 252)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlItem9.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciDiscount
        '
        Me.lciDiscount.Control = Me.btnDiscount
        Me.lciDiscount.Location = New System.Drawing.Point(0, 84)
        Me.lciDiscount.Name = "lciDiscount"
        Me.lciDiscount.Size = New System.Drawing.Size(232, 42)
        Me.lciDiscount.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDiscount.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.btnReport
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 380)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(239, 93)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(346, 40)
        Me.FlyoutPanel1.TabIndex = 90
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(346, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "پرداخت با موفقیت انجام شد"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanelOperations)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(927, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 496)
        '
        'DockPanelOperations
        '
        Me.DockPanelOperations.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.DockPanelOperations.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanelOperations.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOperations.ID = New System.Guid("5b5361c8-db89-4c6b-9c8e-b706a434f479")
        Me.DockPanelOperations.Image = CType(resources.GetObject("DockPanelOperations.Image"), System.Drawing.Image)
        Me.DockPanelOperations.Location = New System.Drawing.Point(0, 0)
        Me.DockPanelOperations.Name = "DockPanelOperations"
        Me.DockPanelOperations.Options.AllowDockAsTabbedDocument = False
        Me.DockPanelOperations.Options.AllowDockBottom = False
        Me.DockPanelOperations.Options.AllowDockFill = False
        Me.DockPanelOperations.Options.AllowDockLeft = False
        Me.DockPanelOperations.Options.AllowDockTop = False
        Me.DockPanelOperations.Options.AllowFloating = False
        Me.DockPanelOperations.Options.FloatOnDblClick = False
        Me.DockPanelOperations.Options.ShowAutoHideButton = False
        Me.DockPanelOperations.Options.ShowCloseButton = False
        Me.DockPanelOperations.OriginalSize = New System.Drawing.Size(245, 200)
        Me.DockPanelOperations.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOperations.SavedIndex = 0
        Me.DockPanelOperations.Size = New System.Drawing.Size(245, 496)
        Me.DockPanelOperations.Text = "عملیات"
        Me.DockPanelOperations.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(236, 469)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'FlyoutPanelNoDueSelected
        '
        Me.FlyoutPanelNoDueSelected.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanelNoDueSelected.Location = New System.Drawing.Point(828, 427)
        Me.FlyoutPanelNoDueSelected.Name = "FlyoutPanelNoDueSelected"
        Me.FlyoutPanelNoDueSelected.Options.CloseOnOuterClick = True
        Me.FlyoutPanelNoDueSelected.OwnerControl = Me.DockPanelOperations
        Me.FlyoutPanelNoDueSelected.Size = New System.Drawing.Size(169, 40)
        Me.FlyoutPanelNoDueSelected.TabIndex = 93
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
        Me.LabelControl1.Size = New System.Drawing.Size(169, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "هیچ قبضی انتخاب نشده"
        '
        'btnResetPenaltyHistory
        '
        Me.btnResetPenaltyHistory.Appearance.Options.UseTextOptions = True
        Me.btnResetPenaltyHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnResetPenaltyHistory.Image = CType(resources.GetObject("btnResetPenaltyHistory.Image"), System.Drawing.Image)
        Me.btnResetPenaltyHistory.Location = New System.Drawing.Point(4, 214)
        Me.btnResetPenaltyHistory.Margin = New System.Windows.Forms.Padding(2)
        Me.btnResetPenaltyHistory.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnResetPenaltyHistory.Name = "btnResetPenaltyHistory"
        Me.btnResetPenaltyHistory.Size = New System.Drawing.Size(228, 38)
        Me.btnResetPenaltyHistory.StyleController = Me.LayoutControl2
        Me.btnResetPenaltyHistory.TabIndex = 98
        Me.btnResetPenaltyHistory.Text = "بروزرسانی آرشیو محاسبه دیرکرد"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnResetPenaltyHistory
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 210)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(232, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'optDues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 496)
        Me.Controls.Add(Me.FlyoutPanelNoDueSelected)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(610, 450)
        Me.Name = "optDues"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پرداخت عوارض"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbYears.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyMonthlyCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesDatePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOnlyMonthlyCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMultiDuesKindSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanelOperations.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.FlyoutPanelNoDueSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanelNoDueSelected.ResumeLayout(False)
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
