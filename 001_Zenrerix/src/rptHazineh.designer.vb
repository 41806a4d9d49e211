Partial Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptHazineh))
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.ContractorSelector1 = New Zenrerix.ContractorSelector()
        Me.MultiCostKindSelector1 = New Zenrerix.MultiCostKindSelector()
        Me.cmbPaidPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerPaidTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerPaidFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.cmbPaidStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.PersianDatePickerFrom = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerTo = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciToDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidPeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUsage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsBaseOnDuration = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tsShowSelector = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowID = New DevExpress.XtraEditors.ToggleSwitch()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsGroupBy = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithGroup = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithTopGroup = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupByKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbPaidPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaidStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsBaseOnDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowSelector.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithTopGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupByKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(7, 359)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(236, 38)
        Me.btnSearch.StyleController = Me.LayoutControl1
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "تایید و ادامه"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.ContractorSelector1)
        Me.LayoutControl1.Controls.Add(Me.MultiCostKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbPaidPeriod)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPaidTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPaidFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPeriod)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbPaidStatus)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFrom)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTo)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnSearch)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(178, 284, 480, 365)
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(250, 597)
        Me.LayoutControl1.TabIndex = 61
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(7, 401)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(236, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 113
        Me.DropDownButtonPrint.Text = "چاپ گزارش"
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.CanAdd = False
        Me.ContractorSelector1.CanClear = True
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.Location = New System.Drawing.Point(7, 295)
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.ReadOnly = False
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Size = New System.Drawing.Size(152, 28)
        Me.ContractorSelector1.TabIndex = 96
        '
        'MultiCostKindSelector1
        '
        Me.MultiCostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiCostKindSelector1.Appearance.Options.UseFont = True
        Me.MultiCostKindSelector1.Location = New System.Drawing.Point(7, 23)
        Me.MultiCostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiCostKindSelector1.Name = "MultiCostKindSelector1"
        Me.MultiCostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiCostKindSelector1.Size = New System.Drawing.Size(236, 36)
        Me.MultiCostKindSelector1.TabIndex = 95
        '
        'cmbPaidPeriod
        '
        Me.cmbPaidPeriod.EditValue = "کل بازه"
        Me.cmbPaidPeriod.Location = New System.Drawing.Point(7, 179)
        Me.cmbPaidPeriod.Name = "cmbPaidPeriod"
        Me.cmbPaidPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaidPeriod.Properties.DropDownRows = 8
        Me.cmbPaidPeriod.Properties.Items.AddRange(New Object() {"3 ماهه اول", "3 ماهه دوم", "3 ماهه سوم", "3 ماهه چهارم", "6 ماهه اول", "6 ماهه دوم", "شش ماهه", "کل بازه"})
        Me.cmbPaidPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaidPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPaidPeriod.Size = New System.Drawing.Size(152, 20)
        Me.cmbPaidPeriod.StyleController = Me.LayoutControl1
        Me.cmbPaidPeriod.TabIndex = 94
        '
        'PersianDatePickerPaidTo
        '
        Me.PersianDatePickerPaidTo.EnterMoveNextControl = False
        Me.PersianDatePickerPaidTo.LoadEmpty = False
        Me.PersianDatePickerPaidTo.Location = New System.Drawing.Point(7, 237)
        Me.PersianDatePickerPaidTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPaidTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPaidTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPaidTo.Name = "PersianDatePickerPaidTo"
        Me.PersianDatePickerPaidTo.ReadOnly = False
        Me.PersianDatePickerPaidTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPaidTo.Serial = "6"
        Me.PersianDatePickerPaidTo.Size = New System.Drawing.Size(152, 30)
        Me.PersianDatePickerPaidTo.TabIndex = 94
        '
        'PersianDatePickerPaidFrom
        '
        Me.PersianDatePickerPaidFrom.EnterMoveNextControl = False
        Me.PersianDatePickerPaidFrom.LoadEmpty = False
        Me.PersianDatePickerPaidFrom.Location = New System.Drawing.Point(7, 203)
        Me.PersianDatePickerPaidFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPaidFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPaidFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPaidFrom.Name = "PersianDatePickerPaidFrom"
        Me.PersianDatePickerPaidFrom.ReadOnly = False
        Me.PersianDatePickerPaidFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPaidFrom.Serial = "6"
        Me.PersianDatePickerPaidFrom.Size = New System.Drawing.Size(152, 30)
        Me.PersianDatePickerPaidFrom.TabIndex = 94
        '
        'cmbPeriod
        '
        Me.cmbPeriod.EditValue = "کل بازه"
        Me.cmbPeriod.Location = New System.Drawing.Point(7, 63)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPeriod.Properties.DropDownRows = 8
        Me.cmbPeriod.Properties.Items.AddRange(New Object() {"3 ماهه اول", "3 ماهه دوم", "3 ماهه سوم", "3 ماهه چهارم", "6 ماهه اول", "6 ماهه دوم", "شش ماهه", "کل بازه"})
        Me.cmbPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPeriod.Size = New System.Drawing.Size(152, 20)
        Me.cmbPeriod.StyleController = Me.LayoutControl1
        Me.cmbPeriod.TabIndex = 65
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(7, 327)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(152, 28)
        Me.GroupSelector1.TabIndex = 91
        '
        'cmbPaidStatus
        '
        Me.cmbPaidStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPaidStatus.EditValue = CType(4, Byte)
        Me.cmbPaidStatus.Location = New System.Drawing.Point(7, 155)
        Me.cmbPaidStatus.Name = "cmbPaidStatus"
        Me.cmbPaidStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaidStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت شده", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("لغو شده", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("برگشتی", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("چک صادر شده", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سند صادر شده", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بدون چک و سند", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("چک صادر شده", CType(7, Byte), -1)})
        Me.cmbPaidStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPaidStatus.Size = New System.Drawing.Size(152, 20)
        Me.cmbPaidStatus.StyleController = Me.LayoutControl1
        Me.cmbPaidStatus.TabIndex = 62
        '
        'PersianDatePickerFrom
        '
        Me.PersianDatePickerFrom.EnterMoveNextControl = False
        Me.PersianDatePickerFrom.LoadEmpty = False
        Me.PersianDatePickerFrom.Location = New System.Drawing.Point(7, 87)
        Me.PersianDatePickerFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerFrom.Name = "PersianDatePickerFrom"
        Me.PersianDatePickerFrom.ReadOnly = False
        Me.PersianDatePickerFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFrom.Serial = "6"
        Me.PersianDatePickerFrom.Size = New System.Drawing.Size(152, 30)
        Me.PersianDatePickerFrom.TabIndex = 22
        '
        'PersianDatePickerTo
        '
        Me.PersianDatePickerTo.EnterMoveNextControl = False
        Me.PersianDatePickerTo.LoadEmpty = False
        Me.PersianDatePickerTo.Location = New System.Drawing.Point(7, 121)
        Me.PersianDatePickerTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerTo.Name = "PersianDatePickerTo"
        Me.PersianDatePickerTo.ReadOnly = False
        Me.PersianDatePickerTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTo.Serial = "6"
        Me.PersianDatePickerTo.Size = New System.Drawing.Size(152, 30)
        Me.PersianDatePickerTo.TabIndex = 23
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(7, 271)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.cmbAccounts.Properties, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(152, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(7, 552)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(236, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LayoutControlItem7, Me.lciToDate, Me.lciFromDate, Me.lciPeriod, Me.lciPaidFrom, Me.lciPaidTo, Me.lciPaidPeriod, Me.LayoutControlItem13, Me.lciPaidStatus, Me.LayoutControlItem8, Me.LayoutControlItem4, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(250, 597)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnSearch
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 352)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(240, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 436)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(191, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(191, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(240, 109)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 545)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(240, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.GroupSelector1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 320)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(240, 32)
        Me.LayoutControlItem7.Text = "نوع گروه :"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(81, 13)
        '
        'lciToDate
        '
        Me.lciToDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciToDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciToDate.Control = Me.PersianDatePickerTo
        Me.lciToDate.CustomizationFormText = "جمع:"
        Me.lciToDate.Location = New System.Drawing.Point(0, 114)
        Me.lciToDate.Name = "lciToDate"
        Me.lciToDate.Size = New System.Drawing.Size(240, 34)
        Me.lciToDate.Text = "تا تاریخ :"
        Me.lciToDate.TextSize = New System.Drawing.Size(81, 13)
        Me.lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciFromDate
        '
        Me.lciFromDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciFromDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciFromDate.Control = Me.PersianDatePickerFrom
        Me.lciFromDate.CustomizationFormText = "از تاریخ :"
        Me.lciFromDate.Location = New System.Drawing.Point(0, 80)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(240, 34)
        Me.lciFromDate.Text = "از تاریخ :"
        Me.lciFromDate.TextSize = New System.Drawing.Size(81, 13)
        Me.lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPeriod
        '
        Me.lciPeriod.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPeriod.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPeriod.Control = Me.cmbPeriod
        Me.lciPeriod.Location = New System.Drawing.Point(0, 56)
        Me.lciPeriod.Name = "lciPeriod"
        Me.lciPeriod.Size = New System.Drawing.Size(240, 24)
        Me.lciPeriod.Text = "بازه :"
        Me.lciPeriod.TextSize = New System.Drawing.Size(81, 13)
        '
        'lciPaidFrom
        '
        Me.lciPaidFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidFrom.Control = Me.PersianDatePickerPaidFrom
        Me.lciPaidFrom.Location = New System.Drawing.Point(0, 196)
        Me.lciPaidFrom.Name = "lciPaidFrom"
        Me.lciPaidFrom.Size = New System.Drawing.Size(240, 34)
        Me.lciPaidFrom.Text = "از تاریخ :"
        Me.lciPaidFrom.TextSize = New System.Drawing.Size(81, 13)
        Me.lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPaidTo
        '
        Me.lciPaidTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidTo.Control = Me.PersianDatePickerPaidTo
        Me.lciPaidTo.Location = New System.Drawing.Point(0, 230)
        Me.lciPaidTo.Name = "lciPaidTo"
        Me.lciPaidTo.Size = New System.Drawing.Size(240, 34)
        Me.lciPaidTo.Text = "تا تاریخ :"
        Me.lciPaidTo.TextSize = New System.Drawing.Size(81, 13)
        Me.lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPaidPeriod
        '
        Me.lciPaidPeriod.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidPeriod.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidPeriod.Control = Me.cmbPaidPeriod
        Me.lciPaidPeriod.Location = New System.Drawing.Point(0, 172)
        Me.lciPaidPeriod.Name = "lciPaidPeriod"
        Me.lciPaidPeriod.Size = New System.Drawing.Size(240, 24)
        Me.lciPaidPeriod.Text = "بازه پرداخت :"
        Me.lciPaidPeriod.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.cmbAccounts
        Me.LayoutControlItem13.CustomizationFormText = "بانک :"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(240, 24)
        Me.LayoutControlItem13.Text = "بانک :"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(81, 13)
        '
        'lciPaidStatus
        '
        Me.lciPaidStatus.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidStatus.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidStatus.Control = Me.cmbPaidStatus
        Me.lciPaidStatus.Location = New System.Drawing.Point(0, 148)
        Me.lciPaidStatus.Name = "lciPaidStatus"
        Me.lciPaidStatus.Size = New System.Drawing.Size(240, 24)
        Me.lciPaidStatus.Text = "وضعیت پرداخت :"
        Me.lciPaidStatus.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MultiCostKindSelector1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(0, 56)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(85, 56)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(240, 56)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "نوع هزینه"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.ContractorSelector1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 288)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(89, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(240, 32)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "قرارداد"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 394)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(240, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'grdResult
        '
        Me.grdResult.DataMember = "DataTable1"
        Me.grdResult.DataSource = Me.DataSet1
        Me.grdResult.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد : {0} از {1}"
        Me.grdResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdResult.Location = New System.Drawing.Point(0, 0)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditContractor})
        Me.grdResult.Size = New System.Drawing.Size(766, 597)
        Me.grdResult.TabIndex = 9
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn8, Me.DataColumn7, Me.DataColumn9, Me.DataColumn11, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17})
        Me.DataTable1.TableName = "DataTable1"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "نام_هزینه"
        Me.DataColumn1.ColumnName = "نام_هزینه"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "مقدار_هزینه"
        Me.DataColumn2.ColumnName = "مقدار_هزینه"
        Me.DataColumn2.DataType = GetType(Double)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "تاریخ_هزینه"
        Me.DataColumn3.ColumnName = "تاریخ_هزینه"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "قرارداد"
        Me.DataColumn4.ColumnName = "قرارداد"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "از_تاریخ"
        Me.DataColumn5.ColumnName = "از_تاریخ"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "تا_تاریخ"
        Me.DataColumn6.ColumnName = "تا_تاریخ"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "مشخصه_هزینه"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "آی_دی"
        Me.DataColumn7.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "مبلغ"
        Me.DataColumn9.DataType = GetType(Double)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "استفاده_کننده"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "پرداخت_نشده"
        Me.DataColumn14.DataType = GetType(Double)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "تاریخ_پرداخت"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "زمان_سررسید"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "زمان_پرداخت"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn12, Me.DataColumn13})
        Me.DataTable2.TableName = "DataTable2"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "نوع_گروه"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "دستگاه"
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpValue, Me.colColumn7, Me.colColumn8, Me.colExpName, Me.colNotPaid, Me.colAmount, Me.colDate, Me.colColumn4, Me.colStartDate, Me.colEndDate, Me.colExpId, Me.colContractor, Me.colUsage, Me.colPaidDate, Me.colDatePay})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "مبلغ", Me.colAmount, "")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatePay, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colExpValue
        '
        Me.colExpValue.AppearanceCell.Options.UseTextOptions = True
        Me.colExpValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpValue.Caption = "مقدار_هزینه"
        Me.colExpValue.DisplayFormat.FormatString = "N0"
        Me.colExpValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpValue.FieldName = "مقدار_هزینه"
        Me.colExpValue.Name = "colExpValue"
        Me.colExpValue.OptionsColumn.AllowEdit = False
        Me.colExpValue.OptionsColumn.AllowFocus = False
        Me.colExpValue.OptionsColumn.ReadOnly = True
        Me.colExpValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "مقدار_هزینه", "SUM={0:n0}")})
        Me.colExpValue.Visible = True
        Me.colExpValue.VisibleIndex = 2
        '
        'colColumn7
        '
        Me.colColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn7.Caption = "از تاریخ"
        Me.colColumn7.FieldName = "از_تاریخ"
        Me.colColumn7.Name = "colColumn7"
        Me.colColumn7.OptionsColumn.AllowEdit = False
        Me.colColumn7.OptionsColumn.ReadOnly = True
        '
        'colColumn8
        '
        Me.colColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn8.Caption = "تا تاریخ"
        Me.colColumn8.FieldName = "تا_تاریخ"
        Me.colColumn8.Name = "colColumn8"
        Me.colColumn8.OptionsColumn.AllowEdit = False
        Me.colColumn8.OptionsColumn.ReadOnly = True
        '
        'colExpName
        '
        Me.colExpName.AppearanceCell.Options.UseTextOptions = True
        Me.colExpName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpName.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpName.Caption = "نام هزینه"
        Me.colExpName.FieldName = "نام_هزینه"
        Me.colExpName.MaxWidth = 400
        Me.colExpName.MinWidth = 80
        Me.colExpName.Name = "colExpName"
        Me.colExpName.OptionsColumn.AllowEdit = False
        Me.colExpName.OptionsColumn.AllowFocus = False
        Me.colExpName.OptionsColumn.ReadOnly = True
        Me.colExpName.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "نام_هزینه", "{0:n0}")})
        Me.colExpName.Visible = True
        Me.colExpName.VisibleIndex = 0
        Me.colExpName.Width = 90
        '
        'colNotPaid
        '
        Me.colNotPaid.AppearanceCell.Options.UseTextOptions = True
        Me.colNotPaid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNotPaid.AppearanceHeader.Options.UseTextOptions = True
        Me.colNotPaid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNotPaid.Caption = "پرداخت نشده"
        Me.colNotPaid.DisplayFormat.FormatString = "N0"
        Me.colNotPaid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNotPaid.FieldName = "پرداخت_نشده"
        Me.colNotPaid.Name = "colNotPaid"
        Me.colNotPaid.OptionsColumn.AllowEdit = False
        Me.colNotPaid.OptionsColumn.AllowFocus = False
        Me.colNotPaid.OptionsColumn.ReadOnly = True
        Me.colNotPaid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "پرداخت_نشده", "SUM={0:n0}")})
        Me.colNotPaid.Visible = True
        Me.colNotPaid.VisibleIndex = 4
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.DisplayFormat.FormatString = "N0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "مبلغ"
        Me.colAmount.MaxWidth = 140
        Me.colAmount.MinWidth = 80
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "مبلغ", "جمع = {0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        Me.colAmount.Width = 80
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ_هزینه"
        Me.colDate.FieldName = "تاریخ_هزینه"
        Me.colDate.MaxWidth = 84
        Me.colDate.MinWidth = 84
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.ReadOnly = True
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 84
        '
        'colColumn4
        '
        Me.colColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn4.Caption = "توضیحات"
        Me.colColumn4.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colColumn4.FieldName = "استفاده_کننده"
        Me.colColumn4.Name = "colColumn4"
        Me.colColumn4.OptionsColumn.AllowEdit = False
        Me.colColumn4.OptionsColumn.AllowFocus = False
        Me.colColumn4.OptionsColumn.ReadOnly = True
        Me.colColumn4.Visible = True
        Me.colColumn4.VisibleIndex = 9
        Me.colColumn4.Width = 95
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colStartDate
        '
        Me.colStartDate.AppearanceCell.Options.UseTextOptions = True
        Me.colStartDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.Caption = "از_تاریخ"
        Me.colStartDate.FieldName = "از_تاریخ"
        Me.colStartDate.MaxWidth = 84
        Me.colStartDate.MinWidth = 84
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.OptionsColumn.AllowFocus = False
        Me.colStartDate.OptionsColumn.ReadOnly = True
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 5
        Me.colStartDate.Width = 84
        '
        'colEndDate
        '
        Me.colEndDate.AppearanceCell.Options.UseTextOptions = True
        Me.colEndDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEndDate.Caption = "تا_تاریخ"
        Me.colEndDate.FieldName = "تا_تاریخ"
        Me.colEndDate.MaxWidth = 84
        Me.colEndDate.MinWidth = 84
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.OptionsColumn.AllowEdit = False
        Me.colEndDate.OptionsColumn.AllowFocus = False
        Me.colEndDate.OptionsColumn.ReadOnly = True
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 6
        Me.colEndDate.Width = 84
        '
        'colExpId
        '
        Me.colExpId.FieldName = "آی_دی"
        Me.colExpId.Name = "colExpId"
        '
        'colContractor
        '
        Me.colContractor.AppearanceHeader.Options.UseTextOptions = True
        Me.colContractor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colContractor.Caption = "قرارداد"
        Me.colContractor.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractor
        Me.colContractor.FieldName = "قرارداد"
        Me.colContractor.Name = "colContractor"
        Me.colContractor.OptionsColumn.AllowEdit = False
        Me.colContractor.OptionsColumn.AllowFocus = False
        Me.colContractor.OptionsColumn.ReadOnly = True
        Me.colContractor.Visible = True
        Me.colContractor.VisibleIndex = 7
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "شرح"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "آی_دی"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colUsage
        '
        Me.colUsage.Caption = "تاریخ_پرداخت"
        Me.colUsage.FieldName = "تاریخ_پرداخت"
        Me.colUsage.Name = "colUsage"
        Me.colUsage.Visible = True
        Me.colUsage.VisibleIndex = 10
        '
        'colPaidDate
        '
        Me.colPaidDate.AppearanceCell.Options.UseTextOptions = True
        Me.colPaidDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaidDate.FieldName = "زمان_پرداخت"
        Me.colPaidDate.MaxWidth = 84
        Me.colPaidDate.MinWidth = 84
        Me.colPaidDate.Name = "colPaidDate"
        Me.colPaidDate.OptionsColumn.AllowEdit = False
        Me.colPaidDate.OptionsColumn.ReadOnly = True
        Me.colPaidDate.Visible = True
        Me.colPaidDate.VisibleIndex = 8
        Me.colPaidDate.Width = 84
        '
        'colDatePay
        '
        Me.colDatePay.Caption = "زمان_پرداخت"
        Me.colDatePay.FieldName = "زمان_سررسید"
        Me.colDatePay.MaxWidth = 84
        Me.colDatePay.MinWidth = 84
        Me.colDatePay.Name = "colDatePay"
        Me.colDatePay.OptionsColumn.AllowEdit = False
        Me.colDatePay.OptionsColumn.ReadOnly = True
        Me.colDatePay.Width = 84
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1021, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 597)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c1f3401d-dc9f-4067-9862-7fd7b8bcd11b")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(307, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(307, 597)
        Me.DockPanel1.Text = "تنظیمات نمایش گزارش"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(298, 570)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.tsBaseOnDuration)
        Me.LayoutControl2.Controls.Add(Me.cmbGroupBy)
        Me.LayoutControl2.Controls.Add(Me.tsShowSelector)
        Me.LayoutControl2.Controls.Add(Me.tsShowID)
        Me.LayoutControl2.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl2.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl2.Controls.Add(Me.tsGroupBy)
        Me.LayoutControl2.Controls.Add(Me.tsWithGroup)
        Me.LayoutControl2.Controls.Add(Me.tsWithTopGroup)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(298, 570)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsBaseOnDuration
        '
        Me.tsBaseOnDuration.Location = New System.Drawing.Point(2, 2)
        Me.tsBaseOnDuration.Name = "tsBaseOnDuration"
        Me.tsBaseOnDuration.Properties.OffText = "خیر"
        Me.tsBaseOnDuration.Properties.OnText = "بلی"
        Me.tsBaseOnDuration.Size = New System.Drawing.Size(166, 24)
        Me.tsBaseOnDuration.StyleController = Me.LayoutControl2
        Me.tsBaseOnDuration.TabIndex = 66
        '
        'cmbGroupBy
        '
        Me.cmbGroupBy.EditValue = "نوع هزینه"
        Me.cmbGroupBy.Location = New System.Drawing.Point(2, 209)
        Me.cmbGroupBy.Name = "cmbGroupBy"
        Me.cmbGroupBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupBy.Properties.Items.AddRange(New Object() {"نوع هزینه", "از تاریخ", "تا تاریخ", "نام هزینه"})
        Me.cmbGroupBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupBy.Size = New System.Drawing.Size(166, 20)
        Me.cmbGroupBy.StyleController = Me.LayoutControl2
        Me.cmbGroupBy.TabIndex = 65
        '
        'tsShowSelector
        '
        Me.tsShowSelector.Location = New System.Drawing.Point(2, 544)
        Me.tsShowSelector.Name = "tsShowSelector"
        Me.tsShowSelector.Properties.OffText = "خیر"
        Me.tsShowSelector.Properties.OnText = "بلی"
        Me.tsShowSelector.Size = New System.Drawing.Size(166, 24)
        Me.tsShowSelector.StyleController = Me.LayoutControl2
        Me.tsShowSelector.TabIndex = 52
        '
        'tsShowID
        '
        Me.tsShowID.Location = New System.Drawing.Point(2, 233)
        Me.tsShowID.Name = "tsShowID"
        Me.tsShowID.Properties.OffText = "خیر"
        Me.tsShowID.Properties.OnText = "بلی"
        Me.tsShowID.Size = New System.Drawing.Size(166, 24)
        Me.tsShowID.StyleController = Me.LayoutControl2
        Me.tsShowID.TabIndex = 51
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(2, 58)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ سررسید چک")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(166, 63)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl2
        Me.rdgrpChequeDateType.TabIndex = 50
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(2, 30)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بلی"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(166, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl2
        Me.tsCheckChequeDate.TabIndex = 9
        '
        'tsGroupBy
        '
        Me.tsGroupBy.Location = New System.Drawing.Point(2, 181)
        Me.tsGroupBy.Name = "tsGroupBy"
        Me.tsGroupBy.Properties.OffText = "خیر"
        Me.tsGroupBy.Properties.OnText = "بلی"
        Me.tsGroupBy.Size = New System.Drawing.Size(166, 24)
        Me.tsGroupBy.StyleController = Me.LayoutControl2
        Me.tsGroupBy.TabIndex = 8
        '
        'tsWithGroup
        '
        Me.tsWithGroup.Location = New System.Drawing.Point(2, 153)
        Me.tsWithGroup.Name = "tsWithGroup"
        Me.tsWithGroup.Properties.OffText = "خیر"
        Me.tsWithGroup.Properties.OnText = "بلی"
        Me.tsWithGroup.Size = New System.Drawing.Size(166, 24)
        Me.tsWithGroup.StyleController = Me.LayoutControl2
        Me.tsWithGroup.TabIndex = 7
        '
        'tsWithTopGroup
        '
        Me.tsWithTopGroup.Location = New System.Drawing.Point(2, 125)
        Me.tsWithTopGroup.Name = "tsWithTopGroup"
        Me.tsWithTopGroup.Properties.OffText = "خیر"
        Me.tsWithTopGroup.Properties.OnText = "بلی"
        Me.tsWithTopGroup.Size = New System.Drawing.Size(166, 24)
        Me.tsWithTopGroup.StyleController = Me.LayoutControl2
        Me.tsWithTopGroup.TabIndex = 6
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19, Me.LayoutControlItem9, Me.lciGroupBy, Me.lciCheckChequeDate, Me.EmptySpaceItem1, Me.lciChequeDateType, Me.lciShowID, Me.LayoutControlItem5, Me.lciGroupByKind, Me.LayoutControlItem14})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(298, 570)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.tsWithTopGroup
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 123)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(298, 28)
        Me.LayoutControlItem19.Text = "نوع گروه اصلی :"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(125, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.tsWithGroup
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 151)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(298, 28)
        Me.LayoutControlItem9.Text = "با گروه روزانه :"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(125, 13)
        '
        'lciGroupBy
        '
        Me.lciGroupBy.Control = Me.tsGroupBy
        Me.lciGroupBy.Location = New System.Drawing.Point(0, 179)
        Me.lciGroupBy.Name = "lciGroupBy"
        Me.lciGroupBy.Size = New System.Drawing.Size(298, 28)
        Me.lciGroupBy.Text = "گروه بندی بر اساس :"
        Me.lciGroupBy.TextSize = New System.Drawing.Size(125, 13)
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(0, 28)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(298, 28)
        Me.lciCheckChequeDate.Text = "نمایش تاریخ چک :"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(125, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 259)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(298, 283)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Enabled = False
        Me.lciChequeDateType.Location = New System.Drawing.Point(0, 56)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 67)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(197, 67)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(298, 67)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "نوع تاریخ چک :"
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(125, 13)
        '
        'lciShowID
        '
        Me.lciShowID.Control = Me.tsShowID
        Me.lciShowID.Location = New System.Drawing.Point(0, 231)
        Me.lciShowID.Name = "lciShowID"
        Me.lciShowID.Size = New System.Drawing.Size(298, 28)
        Me.lciShowID.Text = "نمایش شناسه :"
        Me.lciShowID.TextSize = New System.Drawing.Size(125, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.tsShowSelector
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 542)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(298, 28)
        Me.LayoutControlItem5.Text = "نمایش انتخابگر :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(125, 13)
        '
        'lciGroupByKind
        '
        Me.lciGroupByKind.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciGroupByKind.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciGroupByKind.Control = Me.cmbGroupBy
        Me.lciGroupByKind.Enabled = False
        Me.lciGroupByKind.Location = New System.Drawing.Point(0, 207)
        Me.lciGroupByKind.Name = "lciGroupByKind"
        Me.lciGroupByKind.Size = New System.Drawing.Size(298, 24)
        Me.lciGroupByKind.Text = "نوع تاریخ چک :"
        Me.lciGroupByKind.TextSize = New System.Drawing.Size(125, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsBaseOnDuration
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(298, 28)
        Me.LayoutControlItem14.Text = "مشخصات بر اساس بازه :"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(125, 13)
        Me.LayoutControlItem14.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.IsSplitterFixed = True
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grdResult)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1021, 597)
        Me.SplitContainerControl1.SplitterPosition = 250
        Me.SplitContainerControl1.TabIndex = 63
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "گزارش هزینه ها.xlsx"
        Me.SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "ذخیره در اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemPrintGrid, Me.BarButtonItemExport2Excel})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1059, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 597)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1059, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 597)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1059, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 597)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ گزارش"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptHazineh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1059, 597)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(775, 550)
        Me.Name = "rptHazineh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش هزینه ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbPaidPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaidStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsBaseOnDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowSelector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithTopGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupByKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
