Partial Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optGhabzCharge))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnSelectAllPersonsWithDebit = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.bntSaveAsPDF = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.cmbDueFor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.lblUnitsCount4Print = New DevExpress.XtraEditors.LabelControl()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreateList = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colطبقه = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colکدپستی = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colکنتوربرق = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colکنتورگاز = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colکنتورآب = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colتلفن = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colموقعیت = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElectricityBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhoneBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastChargeDueId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonNotPaidMonthly = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonNotPaidOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonAllDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtYear = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsShowTenantDuesForOwner = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowOwnerDuesForTenant = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithEmptyUnits = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsDecreaseCashierFromDebit = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbMonth = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowOwnerDuesForTenant = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowTenantDuesForOwner = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsPrintDiscounts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkPrintCostComment = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrintDuesDeadlineDate = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintUnitAssets = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtCustomTitle = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseCustomTitle = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowFormerlyPersonsDues = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDontPrintExpenseWhenIsZero = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSeparatePersonsDues = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrintExpensePeriod = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbGroupExpensesBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkPrintOldDuesAsSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintOwnerInfo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.CalcEditEkhtar = New DevExpress.XtraEditors.CalcEdit()
        Me.chkPrintDuesSeparately = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrintOtherCharges = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintComment = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsPrintChargeCalcKind = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsPrintIncomeList = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkPrintJariDues = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintExpenseList = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MemoExEditEkhtar = New DevExpress.XtraEditors.MemoExEdit()
        Me.chkSameCostsAsOne = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintDuesList = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkPrintCostFullName = New DevExpress.XtraEditors.CheckEdit()
        Me.tsPrintEkhtar = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnSaveEkhtar = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgPrintEkhtar = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgDuesOptions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSeparatePersonsDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowFormerlyPersonsDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintExpenseList = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgExpenseOptions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupExpensesBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintCostComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintExpensePeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintDispensedIncome = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgComment = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintOwnerInfo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCustomTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintUnitAssets = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintDiscounts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsShowTenantDuesForOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowOwnerDuesForTenant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithEmptyUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsDecreaseCashierFromDebit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowOwnerDuesForTenant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowTenantDuesForOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsPrintDiscounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintCostComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintDuesDeadlineDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintUnitAssets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseCustomTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowFormerlyPersonsDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDontPrintExpenseWhenIsZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSeparatePersonsDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintExpensePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintOldDuesAsSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintOwnerInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditEkhtar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintDuesSeparately.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintOtherCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintChargeCalcKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintIncomeList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintJariDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintExpenseList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditEkhtar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSameCostsAsOne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintDuesList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintCostFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintEkhtar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPrintEkhtar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgDuesOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSeparatePersonsDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowFormerlyPersonsDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintExpenseList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgExpenseOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupExpensesBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintCostComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintExpensePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintDispensedIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintOwnerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCustomTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelectAllPersonsWithDebit
        '
        Me.btnSelectAllPersonsWithDebit.Location = New System.Drawing.Point(537, 494)
        Me.btnSelectAllPersonsWithDebit.Name = "btnSelectAllPersonsWithDebit"
        Me.btnSelectAllPersonsWithDebit.Size = New System.Drawing.Size(257, 22)
        Me.btnSelectAllPersonsWithDebit.StyleController = Me.LayoutControl3
        Me.btnSelectAllPersonsWithDebit.TabIndex = 2
        Me.btnSelectAllPersonsWithDebit.Text = "انتخاب بدهکاران"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.AllowCustomization = False
        Me.LayoutControl3.Controls.Add(Me.bntSaveAsPDF)
        Me.LayoutControl3.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl3.Controls.Add(Me.cmbDueFor)
        Me.LayoutControl3.Controls.Add(Me.btnClose)
        Me.LayoutControl3.Controls.Add(Me.btnPrint)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllPersonsWithDebit)
        Me.LayoutControl3.Controls.Add(Me.btnDeselectAll)
        Me.LayoutControl3.Controls.Add(Me.lblUnitsCount4Print)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl3.Controls.Add(Me.btnCreateList)
        Me.LayoutControl3.Controls.Add(Me.GridControl1)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(946, 587)
        Me.LayoutControl3.TabIndex = 43
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'bntSaveAsPDF
        '
        Me.bntSaveAsPDF.Image = CType(resources.GetObject("bntSaveAsPDF.Image"), System.Drawing.Image)
        Me.bntSaveAsPDF.Location = New System.Drawing.Point(518, 537)
        Me.bntSaveAsPDF.Name = "bntSaveAsPDF"
        Me.bntSaveAsPDF.Size = New System.Drawing.Size(266, 38)
        Me.bntSaveAsPDF.StyleController = Me.LayoutControl3
        Me.bntSaveAsPDF.TabIndex = 45
        Me.bntSaveAsPDF.Text = "ذخیره بصورت PDF"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(574, 33)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(161, 28)
        Me.GroupSelector1.TabIndex = 46
        '
        'cmbDueFor
        '
        Me.cmbDueFor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmbDueFor.EditValue = "شارژ ماهیانه"
        Me.cmbDueFor.Location = New System.Drawing.Point(739, 33)
        Me.cmbDueFor.Name = "cmbDueFor"
        Me.cmbDueFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDueFor.Properties.Items.AddRange(New Object() {"شارژ ماهیانه", "عوارض شهرداری", "دارایی", "جاری", "سایر درآمدها"})
        Me.cmbDueFor.Properties.NullValuePrompt = "...انتخاب"
        Me.cmbDueFor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDueFor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDueFor.Size = New System.Drawing.Size(192, 20)
        Me.cmbDueFor.StyleController = Me.LayoutControl3
        Me.cmbDueFor.TabIndex = 45
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 537)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(153, 38)
        Me.btnClose.StyleController = Me.LayoutControl3
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "لغو"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(788, 537)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(146, 38)
        Me.btnPrint.StyleController = Me.LayoutControl3
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.Text = "چاپ"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(353, 494)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(161, 22)
        Me.btnDeselectAll.StyleController = Me.LayoutControl3
        Me.btnDeselectAll.TabIndex = 3
        Me.btnDeselectAll.Text = "عدم انتخاب"
        '
        'lblUnitsCount4Print
        '
        Me.lblUnitsCount4Print.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUnitsCount4Print.Location = New System.Drawing.Point(12, 520)
        Me.lblUnitsCount4Print.Name = "lblUnitsCount4Print"
        Me.lblUnitsCount4Print.Size = New System.Drawing.Size(922, 13)
        Me.lblUnitsCount4Print.StyleController = Me.LayoutControl3
        Me.lblUnitsCount4Print.TabIndex = 19
        Me.lblUnitsCount4Print.Text = "تعداد واحد های انتخاب شده برای چاپ ..... از ..... واحد"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(816, 494)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(118, 22)
        Me.btnSelectAll.StyleController = Me.LayoutControl3
        Me.btnSelectAll.TabIndex = 1
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'btnCreateList
        '
        Me.btnCreateList.Image = CType(resources.GetObject("btnCreateList.Image"), System.Drawing.Image)
        Me.btnCreateList.Location = New System.Drawing.Point(398, 12)
        Me.btnCreateList.Name = "btnCreateList"
        Me.btnCreateList.Size = New System.Drawing.Size(169, 52)
        Me.btnCreateList.StyleController = Me.LayoutControl3
        Me.btnCreateList.TabIndex = 3
        Me.btnCreateList.Text = "ایجاد فهرست"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "%0 / %1"
        Me.GridControl1.Location = New System.Drawing.Point(12, 68)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(922, 422)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn4, Me.DataColumn5, Me.DataColumn9, Me.DataColumn10, Me.DataColumn3, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42})
        Me.DataTable1.TableName = "Table"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "UnitID"
        Me.DataColumn1.ColumnName = "UnitID"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "UnitName"
        Me.DataColumn2.ColumnName = "UnitName"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "NotPaidMonthlyChargeAmount"
        Me.DataColumn4.ColumnName = "NotPaidMonthlyChargeAmount"
        Me.DataColumn4.DataType = GetType(Double)
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "NotPaidOtherChargeAmount"
        Me.DataColumn5.ColumnName = "NotPaidOtherChargeAmount"
        Me.DataColumn5.DataType = GetType(Double)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "CreditAmount"
        Me.DataColumn9.ColumnName = "CreditAmount"
        Me.DataColumn9.DataType = GetType(Double)
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "AllDuesAmount"
        Me.DataColumn10.ColumnName = "AllDuesAmount"
        Me.DataColumn10.DataType = GetType(Double)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PersonID"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "UnitAssetsTitle"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "InhabitantPersonID"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "InhabitantName"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "UnitAssetsTotalValue"
        Me.DataColumn11.DataType = GetType(Double)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "SmallestDueDate"
        Me.DataColumn12.DataType = GetType(Double)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "DueDate"
        Me.DataColumn13.DataType = GetType(Double)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "DebitTotalCommentString"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "DueDiscountAmount"
        Me.DataColumn15.DataType = GetType(Double)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "DueTotalAmount"
        Me.DataColumn16.DataType = GetType(Double)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "DuePaymentDeadlineDate"
        Me.DataColumn17.DataType = GetType(Double)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "DueFurtherClauses"
        Me.DataColumn18.DataType = GetType(Double)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "DueDisplayTitle"
        Me.DataColumn19.DataType = GetType(Double)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "DueCalculationKind"
        Me.DataColumn20.DataType = GetType(Double)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "MonthlyChargeCalcKind"
        Me.DataColumn21.DataType = GetType(Short)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "MonthlyChargeUnitRatioTitle"
        Me.DataColumn22.DataType = GetType(Double)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "CostGroupId"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "DueIssueYear"
        Me.DataColumn24.DataType = GetType(Integer)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "DueIssueMonth"
        Me.DataColumn25.DataType = GetType(Integer)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "DueCalculationTitle"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "DueChargeStartDate"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "DueChargeEndDate"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "DueChargeDurationDays"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "LastChargeTitle"
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "ElectricityBillingAmount"
        Me.DataColumn31.ColumnName = "ElectricityBillingAmount"
        Me.DataColumn31.DataType = GetType(Double)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "GasBillingAmount"
        Me.DataColumn32.DataType = GetType(Double)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "WaterBillingAmount"
        Me.DataColumn33.DataType = GetType(Double)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PhoneBillingAmount"
        Me.DataColumn34.DataType = GetType(Integer)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ElectricityAddamBillingID"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ElectricityBillingID"
        Me.DataColumn36.DataType = GetType(Integer)
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "UnitFloor"
        Me.DataColumn37.DataType = GetType(Short)
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "UnitAddress"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "UnitAddressPostalCode"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "UnitAddressPosition"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "LastChargeDueId"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "UnitHasResident"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitGroup, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.colطبقه, Me.colکدپستی, Me.colکنتوربرق, Me.colکنتورگاز, Me.colکنتورآب, Me.colتلفن, Me.colموقعیت, Me.colElectricityBillingID, Me.colGasBillingID, Me.colWaterBillingID, Me.colPhoneBillingID, Me.GridColumn1, Me.GridColumn2, Me.colLastChargeDueId, Me.colOwnerPersonId, Me.colTenantPersonId})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsFind.AlwaysVisible = True
        Me.GridView2.OptionsFind.FindNullPrompt = "متن مورد نظر را وارد کنید"
        Me.GridView2.OptionsFind.ShowCloseButton = False
        Me.GridView2.OptionsSelection.CheckBoxSelectorColumnWidth = 30
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colUnitGroup
        '
        Me.colUnitGroup.FieldName = "CostGroupId"
        Me.colUnitGroup.Name = "colUnitGroup"
        Me.colUnitGroup.OptionsColumn.AllowEdit = False
        Me.colUnitGroup.OptionsColumn.AllowFocus = False
        Me.colUnitGroup.OptionsColumn.ReadOnly = True
        Me.colUnitGroup.Visible = True
        Me.colUnitGroup.VisibleIndex = 1
        Me.colUnitGroup.Width = 69
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.FieldName = "InhabitantPersonID"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn9.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn9.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.VisibleIndex = 2
        Me.BandedGridColumn9.Width = 69
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn10.DisplayFormat.FormatString = "###,###,###"
        Me.BandedGridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn10.FieldName = "DueCalculationKind"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn10.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn10.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.VisibleIndex = 3
        Me.BandedGridColumn10.Width = 69
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn11.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "MonthlyChargeCalcKind"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn11.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn11.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.VisibleIndex = 4
        Me.BandedGridColumn11.Width = 94
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn12.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "MonthlyChargeUnitRatioTitle"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn12.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn12.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.VisibleIndex = 5
        Me.BandedGridColumn12.Width = 163
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.FieldName = "InhabitantName"
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn13.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn13.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.VisibleIndex = 6
        Me.BandedGridColumn13.Width = 110
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn14.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "UnitAssetsTotalValue"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn14.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn14.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.VisibleIndex = 7
        Me.BandedGridColumn14.Width = 110
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn15.Caption = "SmallestDueDate"
        Me.BandedGridColumn15.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "SmallestDueDate"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn15.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.VisibleIndex = 8
        Me.BandedGridColumn15.Width = 95
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn16.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.FieldName = "DueDate"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn16.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.VisibleIndex = 9
        Me.BandedGridColumn16.Width = 129
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn17.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn17.FieldName = "DueFurtherClauses"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn17.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.VisibleIndex = 10
        Me.BandedGridColumn17.Width = 224
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.FieldName = "DebitTotalCommentString"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn18.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.VisibleIndex = 11
        Me.BandedGridColumn18.Width = 105
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn19.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.FieldName = "DuePaymentDeadlineDate"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn19.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn19.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.VisibleIndex = 12
        Me.BandedGridColumn19.Width = 105
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn20.Caption = "DueDiscountAmount"
        Me.BandedGridColumn20.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.FieldName = "DueDiscountAmount"
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn20.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn20.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn20.VisibleIndex = 13
        Me.BandedGridColumn20.Width = 130
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn21.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn21.FieldName = "DueTotalAmount"
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn21.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn21.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn21.VisibleIndex = 14
        Me.BandedGridColumn21.Width = 158
        '
        'BandedGridColumn22
        '
        Me.BandedGridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BandedGridColumn22.DisplayFormat.FormatString = "c0"
        Me.BandedGridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn22.FieldName = "DueDisplayTitle"
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn22.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn22.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn22.Visible = True
        Me.BandedGridColumn22.VisibleIndex = 15
        Me.BandedGridColumn22.Width = 288
        '
        'colطبقه
        '
        Me.colطبقه.FieldName = "UnitFloor"
        Me.colطبقه.Name = "colطبقه"
        Me.colطبقه.Visible = True
        Me.colطبقه.VisibleIndex = 16
        '
        'colکدپستی
        '
        Me.colکدپستی.FieldName = "DueCalculationTitle"
        Me.colکدپستی.Name = "colکدپستی"
        Me.colکدپستی.OptionsColumn.AllowEdit = False
        Me.colکدپستی.OptionsColumn.AllowFocus = False
        Me.colکدپستی.OptionsColumn.ReadOnly = True
        Me.colکدپستی.Visible = True
        Me.colکدپستی.VisibleIndex = 17
        '
        'colکنتوربرق
        '
        Me.colکنتوربرق.FieldName = "DueChargeStartDate"
        Me.colکنتوربرق.Name = "colکنتوربرق"
        Me.colکنتوربرق.OptionsColumn.AllowEdit = False
        Me.colکنتوربرق.OptionsColumn.AllowFocus = False
        Me.colکنتوربرق.OptionsColumn.ReadOnly = True
        Me.colکنتوربرق.Visible = True
        Me.colکنتوربرق.VisibleIndex = 18
        '
        'colکنتورگاز
        '
        Me.colکنتورگاز.FieldName = "DueChargeEndDate"
        Me.colکنتورگاز.Name = "colکنتورگاز"
        Me.colکنتورگاز.OptionsColumn.AllowEdit = False
        Me.colکنتورگاز.OptionsColumn.AllowFocus = False
        Me.colکنتورگاز.OptionsColumn.ReadOnly = True
        Me.colکنتورگاز.Visible = True
        Me.colکنتورگاز.VisibleIndex = 19
        '
        'colکنتورآب
        '
        Me.colکنتورآب.FieldName = "DueChargeDurationDays"
        Me.colکنتورآب.Name = "colکنتورآب"
        Me.colکنتورآب.OptionsColumn.AllowEdit = False
        Me.colکنتورآب.OptionsColumn.AllowFocus = False
        Me.colکنتورآب.OptionsColumn.ReadOnly = True
        Me.colکنتورآب.Visible = True
        Me.colکنتورآب.VisibleIndex = 20
        '
        'colتلفن
        '
        Me.colتلفن.FieldName = "LastChargeTitle"
        Me.colتلفن.Name = "colتلفن"
        Me.colتلفن.OptionsColumn.AllowEdit = False
        Me.colتلفن.OptionsColumn.AllowFocus = False
        Me.colتلفن.OptionsColumn.ReadOnly = True
        Me.colتلفن.Visible = True
        Me.colتلفن.VisibleIndex = 21
        '
        'colموقعیت
        '
        Me.colموقعیت.FieldName = "UnitAddress"
        Me.colموقعیت.Name = "colموقعیت"
        Me.colموقعیت.OptionsColumn.AllowEdit = False
        Me.colموقعیت.OptionsColumn.AllowFocus = False
        Me.colموقعیت.OptionsColumn.ReadOnly = True
        Me.colموقعیت.Visible = True
        Me.colموقعیت.VisibleIndex = 22
        '
        'colElectricityBillingID
        '
        Me.colElectricityBillingID.Caption = "UnitAddressPosition"
        Me.colElectricityBillingID.FieldName = "UnitAddressPosition"
        Me.colElectricityBillingID.Name = "colElectricityBillingID"
        Me.colElectricityBillingID.OptionsColumn.AllowEdit = False
        Me.colElectricityBillingID.OptionsColumn.AllowFocus = False
        Me.colElectricityBillingID.OptionsColumn.ReadOnly = True
        Me.colElectricityBillingID.Visible = True
        Me.colElectricityBillingID.VisibleIndex = 23
        '
        'colGasBillingID
        '
        Me.colGasBillingID.Caption = "UnitAddressPostalCode"
        Me.colGasBillingID.FieldName = "UnitAddressPostalCode"
        Me.colGasBillingID.Name = "colGasBillingID"
        Me.colGasBillingID.OptionsColumn.AllowEdit = False
        Me.colGasBillingID.OptionsColumn.AllowFocus = False
        Me.colGasBillingID.OptionsColumn.ReadOnly = True
        Me.colGasBillingID.Visible = True
        Me.colGasBillingID.VisibleIndex = 24
        '
        'colWaterBillingID
        '
        Me.colWaterBillingID.Caption = "LastChargeDueId"
        Me.colWaterBillingID.FieldName = "LastChargeDueId"
        Me.colWaterBillingID.Name = "colWaterBillingID"
        Me.colWaterBillingID.OptionsColumn.AllowEdit = False
        Me.colWaterBillingID.OptionsColumn.AllowFocus = False
        Me.colWaterBillingID.OptionsColumn.ReadOnly = True
        Me.colWaterBillingID.Visible = True
        Me.colWaterBillingID.VisibleIndex = 25
        '
        'colPhoneBillingID
        '
        Me.colPhoneBillingID.Caption = "UnitHasResident"
        Me.colPhoneBillingID.FieldName = "UnitHasResident"
        Me.colPhoneBillingID.Name = "colPhoneBillingID"
        Me.colPhoneBillingID.OptionsColumn.AllowEdit = False
        Me.colPhoneBillingID.OptionsColumn.AllowFocus = False
        Me.colPhoneBillingID.OptionsColumn.ReadOnly = True
        Me.colPhoneBillingID.Visible = True
        Me.colPhoneBillingID.VisibleIndex = 26
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "GasBillingAmount"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "WaterBillingAmount"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colLastChargeDueId
        '
        Me.colLastChargeDueId.FieldName = "ElectricityAddamBillingID"
        Me.colLastChargeDueId.Name = "colLastChargeDueId"
        '
        'colOwnerPersonId
        '
        Me.colOwnerPersonId.FieldName = "DueIssueYear"
        Me.colOwnerPersonId.Name = "colOwnerPersonId"
        '
        'colTenantPersonId
        '
        Me.colTenantPersonId.FieldName = "DueIssueMonth"
        Me.colTenantPersonId.Name = "colTenantPersonId"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPersonName, Me.colPersonOwner, Me.colPersonTenant, Me.colPersonNotPaidMonthly, Me.colPersonNotPaidOther, Me.colPersonCredit, Me.colPersonAllDuesAmount, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "متن مورد نظر را وارد کنید"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 30
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPersonName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.Caption = "PersonID"
        Me.colID.FieldName = "UnitAssetsTitle"
        Me.colID.Name = "colID"
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "UnitID"
        Me.colPersonName.FieldName = "UnitID"
        Me.colPersonName.MinWidth = 150
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 1
        Me.colPersonName.Width = 78
        '
        'colPersonOwner
        '
        Me.colPersonOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonOwner.Caption = "UnitName"
        Me.colPersonOwner.FieldName = "UnitName"
        Me.colPersonOwner.MaxWidth = 500
        Me.colPersonOwner.MinWidth = 100
        Me.colPersonOwner.Name = "colPersonOwner"
        Me.colPersonOwner.OptionsColumn.AllowEdit = False
        Me.colPersonOwner.OptionsColumn.AllowFocus = False
        Me.colPersonOwner.OptionsColumn.ReadOnly = True
        Me.colPersonOwner.Visible = True
        Me.colPersonOwner.VisibleIndex = 2
        Me.colPersonOwner.Width = 68
        '
        'colPersonTenant
        '
        Me.colPersonTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonTenant.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonTenant.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonTenant.Caption = "PersonID"
        Me.colPersonTenant.FieldName = "PersonID"
        Me.colPersonTenant.MaxWidth = 500
        Me.colPersonTenant.MinWidth = 100
        Me.colPersonTenant.Name = "colPersonTenant"
        Me.colPersonTenant.OptionsColumn.AllowEdit = False
        Me.colPersonTenant.OptionsColumn.AllowFocus = False
        Me.colPersonTenant.OptionsColumn.ReadOnly = True
        Me.colPersonTenant.Visible = True
        Me.colPersonTenant.VisibleIndex = 3
        '
        'colPersonNotPaidMonthly
        '
        Me.colPersonNotPaidMonthly.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonNotPaidMonthly.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonNotPaidMonthly.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonNotPaidMonthly.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonNotPaidMonthly.Caption = "NotPaidMonthlyChargeAmount"
        Me.colPersonNotPaidMonthly.DisplayFormat.FormatString = "###,###,###"
        Me.colPersonNotPaidMonthly.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPersonNotPaidMonthly.FieldName = "NotPaidMonthlyChargeAmount"
        Me.colPersonNotPaidMonthly.MinWidth = 120
        Me.colPersonNotPaidMonthly.Name = "colPersonNotPaidMonthly"
        Me.colPersonNotPaidMonthly.OptionsColumn.AllowEdit = False
        Me.colPersonNotPaidMonthly.OptionsColumn.ReadOnly = True
        Me.colPersonNotPaidMonthly.Visible = True
        Me.colPersonNotPaidMonthly.VisibleIndex = 4
        Me.colPersonNotPaidMonthly.Width = 120
        '
        'colPersonNotPaidOther
        '
        Me.colPersonNotPaidOther.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonNotPaidOther.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonNotPaidOther.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonNotPaidOther.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonNotPaidOther.Caption = "NotPaidOtherChargeAmount"
        Me.colPersonNotPaidOther.DisplayFormat.FormatString = "###,###,###"
        Me.colPersonNotPaidOther.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPersonNotPaidOther.FieldName = "NotPaidOtherChargeAmount"
        Me.colPersonNotPaidOther.MinWidth = 110
        Me.colPersonNotPaidOther.Name = "colPersonNotPaidOther"
        Me.colPersonNotPaidOther.OptionsColumn.AllowEdit = False
        Me.colPersonNotPaidOther.OptionsColumn.ReadOnly = True
        Me.colPersonNotPaidOther.Visible = True
        Me.colPersonNotPaidOther.VisibleIndex = 5
        Me.colPersonNotPaidOther.Width = 110
        '
        'colPersonCredit
        '
        Me.colPersonCredit.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonCredit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonCredit.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonCredit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonCredit.Caption = "CreditAmount"
        Me.colPersonCredit.DisplayFormat.FormatString = "###,###,###"
        Me.colPersonCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPersonCredit.FieldName = "CreditAmount"
        Me.colPersonCredit.MinWidth = 57
        Me.colPersonCredit.Name = "colPersonCredit"
        Me.colPersonCredit.OptionsColumn.AllowEdit = False
        Me.colPersonCredit.OptionsColumn.ReadOnly = True
        Me.colPersonCredit.Visible = True
        Me.colPersonCredit.VisibleIndex = 6
        Me.colPersonCredit.Width = 79
        '
        'colPersonAllDuesAmount
        '
        Me.colPersonAllDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonAllDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonAllDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonAllDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonAllDuesAmount.Caption = "AllDuesAmount"
        Me.colPersonAllDuesAmount.DisplayFormat.FormatString = "###,###,###"
        Me.colPersonAllDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPersonAllDuesAmount.FieldName = "AllDuesAmount"
        Me.colPersonAllDuesAmount.MinWidth = 121
        Me.colPersonAllDuesAmount.Name = "colPersonAllDuesAmount"
        Me.colPersonAllDuesAmount.OptionsColumn.AllowEdit = False
        Me.colPersonAllDuesAmount.OptionsColumn.ReadOnly = True
        Me.colPersonAllDuesAmount.Visible = True
        Me.colPersonAllDuesAmount.VisibleIndex = 7
        Me.colPersonAllDuesAmount.Width = 130
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "ElectricityBillingAmount"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LayoutControlGroup4, Me.LayoutControlItem22, Me.EmptySpaceItem5, Me.LayoutControlItem16, Me.LayoutControlItem19, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem20, Me.EmptySpaceItem4, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem6, Me.LayoutControlItem31})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(946, 587)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.GridControl1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(926, 426)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnCreateList
        Me.LayoutControlItem12.Location = New System.Drawing.Point(386, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(97, 42)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(173, 56)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem21, Me.LayoutControlItem32})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(559, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(367, 56)
        Me.LayoutControlGroup4.Text = "نوع شارژ"
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.cmbDueFor
        Me.LayoutControlItem21.Location = New System.Drawing.Point(165, 0)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(196, 32)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.GroupSelector1
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(165, 32)
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.btnClose
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 525)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(157, 42)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(386, 56)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnSelectAll
        Me.LayoutControlItem16.Location = New System.Drawing.Point(804, 482)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(122, 26)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeselectAll
        Me.LayoutControlItem19.Location = New System.Drawing.Point(341, 482)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(165, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnSelectAllPersonsWithDebit
        Me.LayoutControlItem17.Location = New System.Drawing.Point(525, 482)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.lblUnitsCount4Print
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 508)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(926, 17)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnPrint
        Me.LayoutControlItem20.Location = New System.Drawing.Point(776, 525)
        Me.LayoutControlItem20.MaxSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(506, 482)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(19, 26)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(786, 482)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(18, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(157, 525)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(349, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 482)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(341, 26)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.bntSaveAsPDF
        Me.LayoutControlItem31.Location = New System.Drawing.Point(506, 525)
        Me.LayoutControlItem31.MaxSize = New System.Drawing.Size(270, 42)
        Me.LayoutControlItem31.MinSize = New System.Drawing.Size(270, 42)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(270, 42)
        Me.LayoutControlItem31.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.EditValue = ""
        Me.txtYear.Location = New System.Drawing.Point(9, 27)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Properties.Appearance.Options.UseTextOptions = True
        Me.txtYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtYear.Properties.Mask.EditMask = "1\d\d\d"
        Me.txtYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtYear.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtYear.Size = New System.Drawing.Size(117, 20)
        Me.txtYear.StyleController = Me.LayoutControl1
        Me.txtYear.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.tsShowTenantDuesForOwner)
        Me.LayoutControl1.Controls.Add(Me.tsShowOwnerDuesForTenant)
        Me.LayoutControl1.Controls.Add(Me.tsWithEmptyUnits)
        Me.LayoutControl1.Controls.Add(Me.tsDecreaseCashierFromDebit)
        Me.LayoutControl1.Controls.Add(Me.txtYear)
        Me.LayoutControl1.Controls.Add(Me.cmbMonth)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1160, 271, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(421, 560)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tsShowTenantDuesForOwner
        '
        Me.tsShowTenantDuesForOwner.Location = New System.Drawing.Point(4, 140)
        Me.tsShowTenantDuesForOwner.Name = "tsShowTenantDuesForOwner"
        Me.tsShowTenantDuesForOwner.Properties.OffText = "خیر"
        Me.tsShowTenantDuesForOwner.Properties.OnText = "بلی"
        Me.tsShowTenantDuesForOwner.Size = New System.Drawing.Size(238, 24)
        Me.tsShowTenantDuesForOwner.StyleController = Me.LayoutControl1
        Me.tsShowTenantDuesForOwner.TabIndex = 52
        '
        'tsShowOwnerDuesForTenant
        '
        Me.tsShowOwnerDuesForTenant.Location = New System.Drawing.Point(4, 112)
        Me.tsShowOwnerDuesForTenant.Name = "tsShowOwnerDuesForTenant"
        Me.tsShowOwnerDuesForTenant.Properties.OffText = "خیر"
        Me.tsShowOwnerDuesForTenant.Properties.OnText = "بلی"
        Me.tsShowOwnerDuesForTenant.Size = New System.Drawing.Size(238, 24)
        Me.tsShowOwnerDuesForTenant.StyleController = Me.LayoutControl1
        Me.tsShowOwnerDuesForTenant.TabIndex = 49
        '
        'tsWithEmptyUnits
        '
        Me.tsWithEmptyUnits.Location = New System.Drawing.Point(4, 84)
        Me.tsWithEmptyUnits.Name = "tsWithEmptyUnits"
        Me.tsWithEmptyUnits.Properties.OffText = "خیر"
        Me.tsWithEmptyUnits.Properties.OnText = "بلی"
        Me.tsWithEmptyUnits.Size = New System.Drawing.Size(238, 24)
        Me.tsWithEmptyUnits.StyleController = Me.LayoutControl1
        Me.tsWithEmptyUnits.TabIndex = 48
        '
        'tsDecreaseCashierFromDebit
        '
        Me.tsDecreaseCashierFromDebit.EditValue = True
        Me.tsDecreaseCashierFromDebit.Location = New System.Drawing.Point(4, 56)
        Me.tsDecreaseCashierFromDebit.Name = "tsDecreaseCashierFromDebit"
        Me.tsDecreaseCashierFromDebit.Properties.OffText = "خیر"
        Me.tsDecreaseCashierFromDebit.Properties.OnText = "بلی"
        Me.tsDecreaseCashierFromDebit.Size = New System.Drawing.Size(238, 24)
        Me.tsDecreaseCashierFromDebit.StyleController = Me.LayoutControl1
        Me.tsDecreaseCashierFromDebit.TabIndex = 47
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.Location = New System.Drawing.Point(156, 27)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMonth.Properties.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMonth.Size = New System.Drawing.Size(237, 20)
        Me.cmbMonth.StyleController = Me.LayoutControl1
        Me.cmbMonth.TabIndex = 1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.lciShowOwnerDuesForTenant, Me.lciShowTenantDuesForOwner, Me.LayoutControlItem2, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(421, 560)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 164)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(417, 392)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsWithEmptyUnits
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(417, 28)
        Me.LayoutControlItem3.Text = "با واحد های خالی"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(172, 13)
        '
        'lciShowOwnerDuesForTenant
        '
        Me.lciShowOwnerDuesForTenant.Control = Me.tsShowOwnerDuesForTenant
        Me.lciShowOwnerDuesForTenant.Enabled = False
        Me.lciShowOwnerDuesForTenant.Location = New System.Drawing.Point(0, 108)
        Me.lciShowOwnerDuesForTenant.Name = "lciShowOwnerDuesForTenant"
        Me.lciShowOwnerDuesForTenant.Size = New System.Drawing.Size(417, 28)
        Me.lciShowOwnerDuesForTenant.Text = "فقط شارژ مالک به مستاجر"
        Me.lciShowOwnerDuesForTenant.TextSize = New System.Drawing.Size(172, 13)
        Me.lciShowOwnerDuesForTenant.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciShowTenantDuesForOwner
        '
        Me.lciShowTenantDuesForOwner.Control = Me.tsShowTenantDuesForOwner
        Me.lciShowTenantDuesForOwner.Enabled = False
        Me.lciShowTenantDuesForOwner.Location = New System.Drawing.Point(0, 136)
        Me.lciShowTenantDuesForOwner.Name = "lciShowTenantDuesForOwner"
        Me.lciShowTenantDuesForOwner.Size = New System.Drawing.Size(417, 28)
        Me.lciShowTenantDuesForOwner.Text = "فقط شارژ مستاجر به مالک"
        Me.lciShowTenantDuesForOwner.TextSize = New System.Drawing.Size(172, 13)
        Me.lciShowTenantDuesForOwner.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsDecreaseCashierFromDebit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(417, 28)
        Me.LayoutControlItem2.Text = "با کسر شارژهای از قبل پرداخت شده"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(172, 13)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(417, 52)
        Me.LayoutControlGroup2.Text = "صدور عوارض"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.cmbMonth
        Me.LayoutControlItem13.Location = New System.Drawing.Point(147, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem13.Text = "ماه"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(14, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtYear
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(147, 24)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(147, 24)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(147, 24)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "سال"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsPrintDiscounts)
        Me.LayoutControl2.Controls.Add(Me.chkPrintCostComment)
        Me.LayoutControl2.Controls.Add(Me.chkPrintDuesDeadlineDate)
        Me.LayoutControl2.Controls.Add(Me.tsPrintUnitAssets)
        Me.LayoutControl2.Controls.Add(Me.txtCustomTitle)
        Me.LayoutControl2.Controls.Add(Me.chkUseCustomTitle)
        Me.LayoutControl2.Controls.Add(Me.chkShowFormerlyPersonsDues)
        Me.LayoutControl2.Controls.Add(Me.chkDontPrintExpenseWhenIsZero)
        Me.LayoutControl2.Controls.Add(Me.chkSeparatePersonsDues)
        Me.LayoutControl2.Controls.Add(Me.chkPrintExpensePeriod)
        Me.LayoutControl2.Controls.Add(Me.cmbGroupExpensesBy)
        Me.LayoutControl2.Controls.Add(Me.chkPrintOldDuesAsSummary)
        Me.LayoutControl2.Controls.Add(Me.tsPrintOwnerInfo)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl2.Controls.Add(Me.CalcEditEkhtar)
        Me.LayoutControl2.Controls.Add(Me.chkPrintDuesSeparately)
        Me.LayoutControl2.Controls.Add(Me.chkPrintOtherCharges)
        Me.LayoutControl2.Controls.Add(Me.tsPrintComment)
        Me.LayoutControl2.Controls.Add(Me.tsPrintChargeCalcKind)
        Me.LayoutControl2.Controls.Add(Me.tsPrintIncomeList)
        Me.LayoutControl2.Controls.Add(Me.chkPrintJariDues)
        Me.LayoutControl2.Controls.Add(Me.tsPrintExpenseList)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditEkhtar)
        Me.LayoutControl2.Controls.Add(Me.chkSameCostsAsOne)
        Me.LayoutControl2.Controls.Add(Me.tsPrintDuesList)
        Me.LayoutControl2.Controls.Add(Me.chkPrintCostFullName)
        Me.LayoutControl2.Controls.Add(Me.tsPrintEkhtar)
        Me.LayoutControl2.Controls.Add(Me.btnSaveEkhtar)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup5
        Me.LayoutControl2.Size = New System.Drawing.Size(455, 560)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsPrintDiscounts
        '
        Me.tsPrintDiscounts.Location = New System.Drawing.Point(5, 588)
        Me.tsPrintDiscounts.Name = "tsPrintDiscounts"
        Me.tsPrintDiscounts.Properties.OffText = "خیر"
        Me.tsPrintDiscounts.Properties.OnText = "بلی"
        Me.tsPrintDiscounts.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintDiscounts.StyleController = Me.LayoutControl2
        Me.tsPrintDiscounts.TabIndex = 82
        '
        'chkPrintCostComment
        '
        Me.chkPrintCostComment.Location = New System.Drawing.Point(11, 503)
        Me.chkPrintCostComment.Name = "chkPrintCostComment"
        Me.chkPrintCostComment.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintCostComment.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintCostComment.Properties.Caption = "چاپ توضیحات متغییر هزینه"
        Me.chkPrintCostComment.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintCostComment.StyleController = Me.LayoutControl2
        Me.chkPrintCostComment.TabIndex = 81
        '
        'chkPrintDuesDeadlineDate
        '
        Me.chkPrintDuesDeadlineDate.Location = New System.Drawing.Point(11, 347)
        Me.chkPrintDuesDeadlineDate.Name = "chkPrintDuesDeadlineDate"
        Me.chkPrintDuesDeadlineDate.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintDuesDeadlineDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintDuesDeadlineDate.Properties.Caption = "چاپ تاریخ حداکثر پرداخت"
        Me.chkPrintDuesDeadlineDate.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintDuesDeadlineDate.StyleController = Me.LayoutControl2
        Me.chkPrintDuesDeadlineDate.TabIndex = 80
        '
        'tsPrintUnitAssets
        '
        Me.tsPrintUnitAssets.EditValue = True
        Me.tsPrintUnitAssets.Location = New System.Drawing.Point(5, 532)
        Me.tsPrintUnitAssets.Name = "tsPrintUnitAssets"
        Me.tsPrintUnitAssets.Properties.OffText = "خیر"
        Me.tsPrintUnitAssets.Properties.OnText = "بلی"
        Me.tsPrintUnitAssets.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintUnitAssets.StyleController = Me.LayoutControl2
        Me.tsPrintUnitAssets.TabIndex = 79
        '
        'txtCustomTitle
        '
        Me.txtCustomTitle.EditValue = ""
        Me.txtCustomTitle.Location = New System.Drawing.Point(5, 5)
        Me.txtCustomTitle.Name = "txtCustomTitle"
        Me.txtCustomTitle.Properties.NullValuePrompt = "اگر مقداری وارد نشود تنظیمات شرکت استفاده خواهد شد"
        Me.txtCustomTitle.Properties.NullValuePromptShowForEmptyValue = True
        Me.txtCustomTitle.Size = New System.Drawing.Size(211, 20)
        Me.txtCustomTitle.StyleController = Me.LayoutControl2
        Me.txtCustomTitle.TabIndex = 78
        '
        'chkUseCustomTitle
        '
        Me.chkUseCustomTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkUseCustomTitle.EditValue = True
        Me.chkUseCustomTitle.Location = New System.Drawing.Point(220, 5)
        Me.chkUseCustomTitle.Name = "chkUseCustomTitle"
        Me.chkUseCustomTitle.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUseCustomTitle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkUseCustomTitle.Properties.Caption = "استفاده از عنوان سفارشی"
        Me.chkUseCustomTitle.Size = New System.Drawing.Size(230, 19)
        Me.chkUseCustomTitle.StyleController = Me.LayoutControl2
        Me.chkUseCustomTitle.TabIndex = 46
        Me.chkUseCustomTitle.Visible = False
        '
        'chkShowFormerlyPersonsDues
        '
        Me.chkShowFormerlyPersonsDues.Location = New System.Drawing.Point(11, 324)
        Me.chkShowFormerlyPersonsDues.Name = "chkShowFormerlyPersonsDues"
        Me.chkShowFormerlyPersonsDues.Properties.Appearance.Options.UseTextOptions = True
        Me.chkShowFormerlyPersonsDues.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkShowFormerlyPersonsDues.Properties.Caption = "نمایش بدهی صورتحساب های اشخاص قدیمی"
        Me.chkShowFormerlyPersonsDues.Size = New System.Drawing.Size(433, 19)
        Me.chkShowFormerlyPersonsDues.StyleController = Me.LayoutControl2
        Me.chkShowFormerlyPersonsDues.TabIndex = 60
        '
        'chkDontPrintExpenseWhenIsZero
        '
        Me.chkDontPrintExpenseWhenIsZero.EditValue = True
        Me.chkDontPrintExpenseWhenIsZero.Location = New System.Drawing.Point(11, 410)
        Me.chkDontPrintExpenseWhenIsZero.Name = "chkDontPrintExpenseWhenIsZero"
        Me.chkDontPrintExpenseWhenIsZero.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDontPrintExpenseWhenIsZero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDontPrintExpenseWhenIsZero.Properties.Caption = "چاپ نشود اگر جمع هزینه ها صفر باشد"
        Me.chkDontPrintExpenseWhenIsZero.Size = New System.Drawing.Size(433, 19)
        Me.chkDontPrintExpenseWhenIsZero.StyleController = Me.LayoutControl2
        Me.chkDontPrintExpenseWhenIsZero.TabIndex = 77
        '
        'chkSeparatePersonsDues
        '
        Me.chkSeparatePersonsDues.Location = New System.Drawing.Point(11, 278)
        Me.chkSeparatePersonsDues.Name = "chkSeparatePersonsDues"
        Me.chkSeparatePersonsDues.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSeparatePersonsDues.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSeparatePersonsDues.Properties.Caption = "تفکیک صورتحساب های اشخاص"
        Me.chkSeparatePersonsDues.Size = New System.Drawing.Size(433, 19)
        Me.chkSeparatePersonsDues.StyleController = Me.LayoutControl2
        Me.chkSeparatePersonsDues.TabIndex = 60
        '
        'chkPrintExpensePeriod
        '
        Me.chkPrintExpensePeriod.Location = New System.Drawing.Point(11, 480)
        Me.chkPrintExpensePeriod.Name = "chkPrintExpensePeriod"
        Me.chkPrintExpensePeriod.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintExpensePeriod.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintExpensePeriod.Properties.Caption = "چاپ مهلت پرداخت هزینه صدور مجدد"
        Me.chkPrintExpensePeriod.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintExpensePeriod.StyleController = Me.LayoutControl2
        Me.chkPrintExpensePeriod.TabIndex = 76
        '
        'cmbGroupExpensesBy
        '
        Me.cmbGroupExpensesBy.EditValue = "بدون گروه بندی"
        Me.cmbGroupExpensesBy.Location = New System.Drawing.Point(11, 456)
        Me.cmbGroupExpensesBy.Name = "cmbGroupExpensesBy"
        Me.cmbGroupExpensesBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupExpensesBy.Properties.Items.AddRange(New Object() {"بدون گروه بندی", "گروه بندی بر اساس انواع هزینه ها", "گروه بندی بر اساس نوع انتقال", "گروه بندی بر اساس شرح آختصاصی انتقال"})
        Me.cmbGroupExpensesBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupExpensesBy.Size = New System.Drawing.Size(272, 20)
        Me.cmbGroupExpensesBy.StyleController = Me.LayoutControl2
        Me.cmbGroupExpensesBy.TabIndex = 75
        '
        'chkPrintOldDuesAsSummary
        '
        Me.chkPrintOldDuesAsSummary.Location = New System.Drawing.Point(11, 301)
        Me.chkPrintOldDuesAsSummary.Name = "chkPrintOldDuesAsSummary"
        Me.chkPrintOldDuesAsSummary.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintOldDuesAsSummary.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintOldDuesAsSummary.Properties.Caption = "چاپ بدهی های قدیمی بصورت خلاصه"
        Me.chkPrintOldDuesAsSummary.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintOldDuesAsSummary.StyleController = Me.LayoutControl2
        Me.chkPrintOldDuesAsSummary.TabIndex = 59
        '
        'tsPrintOwnerInfo
        '
        Me.tsPrintOwnerInfo.Location = New System.Drawing.Point(5, 29)
        Me.tsPrintOwnerInfo.Name = "tsPrintOwnerInfo"
        Me.tsPrintOwnerInfo.Properties.OffText = "خیر"
        Me.tsPrintOwnerInfo.Properties.OnText = "بلی"
        Me.tsPrintOwnerInfo.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintOwnerInfo.StyleController = Me.LayoutControl2
        Me.tsPrintOwnerInfo.TabIndex = 53
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(17, 656)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.ActionButtonIndex = 1
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("MemoExEditComment.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "بازگرداندن توضیح به حالت پیش فرض", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(421, 22)
        Me.MemoExEditComment.StyleController = Me.LayoutControl2
        Me.MemoExEditComment.TabIndex = 55
        '
        'CalcEditEkhtar
        '
        Me.CalcEditEkhtar.Location = New System.Drawing.Point(11, 91)
        Me.CalcEditEkhtar.Name = "CalcEditEkhtar"
        Me.CalcEditEkhtar.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditEkhtar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditEkhtar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditEkhtar.Properties.Mask.EditMask = "###,###,###"
        Me.CalcEditEkhtar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditEkhtar.Properties.Precision = 0
        Me.CalcEditEkhtar.Size = New System.Drawing.Size(184, 20)
        Me.CalcEditEkhtar.StyleController = Me.LayoutControl2
        Me.CalcEditEkhtar.TabIndex = 57
        '
        'chkPrintDuesSeparately
        '
        Me.chkPrintDuesSeparately.EditValue = True
        Me.chkPrintDuesSeparately.Location = New System.Drawing.Point(11, 255)
        Me.chkPrintDuesSeparately.Name = "chkPrintDuesSeparately"
        Me.chkPrintDuesSeparately.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintDuesSeparately.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintDuesSeparately.Properties.Caption = "چاپ مجزا بدهی های قدیمی"
        Me.chkPrintDuesSeparately.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintDuesSeparately.StyleController = Me.LayoutControl2
        Me.chkPrintDuesSeparately.TabIndex = 46
        '
        'chkPrintOtherCharges
        '
        Me.chkPrintOtherCharges.EditValue = True
        Me.chkPrintOtherCharges.Location = New System.Drawing.Point(11, 232)
        Me.chkPrintOtherCharges.Name = "chkPrintOtherCharges"
        Me.chkPrintOtherCharges.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintOtherCharges.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintOtherCharges.Properties.Caption = "چاپ بدهی های قدیمی متفرقه"
        Me.chkPrintOtherCharges.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintOtherCharges.StyleController = Me.LayoutControl2
        Me.chkPrintOtherCharges.TabIndex = 48
        '
        'tsPrintComment
        '
        Me.tsPrintComment.EditValue = True
        Me.tsPrintComment.Location = New System.Drawing.Point(5, 616)
        Me.tsPrintComment.Name = "tsPrintComment"
        Me.tsPrintComment.Properties.OffText = "خیر"
        Me.tsPrintComment.Properties.OnText = "بلی"
        Me.tsPrintComment.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintComment.StyleController = Me.LayoutControl2
        Me.tsPrintComment.TabIndex = 51
        '
        'tsPrintChargeCalcKind
        '
        Me.tsPrintChargeCalcKind.EditValue = True
        Me.tsPrintChargeCalcKind.Location = New System.Drawing.Point(5, 147)
        Me.tsPrintChargeCalcKind.Name = "tsPrintChargeCalcKind"
        Me.tsPrintChargeCalcKind.Properties.OffText = "خیر"
        Me.tsPrintChargeCalcKind.Properties.OnText = "بلی"
        Me.tsPrintChargeCalcKind.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintChargeCalcKind.StyleController = Me.LayoutControl2
        Me.tsPrintChargeCalcKind.TabIndex = 54
        '
        'tsPrintIncomeList
        '
        Me.tsPrintIncomeList.Location = New System.Drawing.Point(5, 560)
        Me.tsPrintIncomeList.Name = "tsPrintIncomeList"
        Me.tsPrintIncomeList.Properties.OffText = "خیر"
        Me.tsPrintIncomeList.Properties.OnText = "بلی"
        Me.tsPrintIncomeList.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintIncomeList.StyleController = Me.LayoutControl2
        Me.tsPrintIncomeList.TabIndex = 50
        '
        'chkPrintJariDues
        '
        Me.chkPrintJariDues.EditValue = True
        Me.chkPrintJariDues.Location = New System.Drawing.Point(11, 209)
        Me.chkPrintJariDues.Name = "chkPrintJariDues"
        Me.chkPrintJariDues.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintJariDues.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintJariDues.Properties.Caption = "چاپ بدهی های قدیمی جاری"
        Me.chkPrintJariDues.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintJariDues.StyleController = Me.LayoutControl2
        Me.chkPrintJariDues.TabIndex = 47
        '
        'tsPrintExpenseList
        '
        Me.tsPrintExpenseList.EditValue = True
        Me.tsPrintExpenseList.Location = New System.Drawing.Point(5, 376)
        Me.tsPrintExpenseList.Name = "tsPrintExpenseList"
        Me.tsPrintExpenseList.Properties.OffText = "خیر"
        Me.tsPrintExpenseList.Properties.OnText = "بلی"
        Me.tsPrintExpenseList.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintExpenseList.StyleController = Me.LayoutControl2
        Me.tsPrintExpenseList.TabIndex = 49
        '
        'MemoExEditEkhtar
        '
        Me.MemoExEditEkhtar.Location = New System.Drawing.Point(39, 115)
        Me.MemoExEditEkhtar.Name = "MemoExEditEkhtar"
        Me.MemoExEditEkhtar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditEkhtar.Properties.ShowIcon = False
        Me.MemoExEditEkhtar.Size = New System.Drawing.Size(405, 20)
        Me.MemoExEditEkhtar.StyleController = Me.LayoutControl2
        Me.MemoExEditEkhtar.TabIndex = 56
        '
        'chkSameCostsAsOne
        '
        Me.chkSameCostsAsOne.EditValue = True
        Me.chkSameCostsAsOne.Location = New System.Drawing.Point(287, 456)
        Me.chkSameCostsAsOne.Name = "chkSameCostsAsOne"
        Me.chkSameCostsAsOne.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSameCostsAsOne.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSameCostsAsOne.Properties.Caption = "یکپارچه سازی هزینه های مشابه"
        Me.chkSameCostsAsOne.Size = New System.Drawing.Size(157, 19)
        Me.chkSameCostsAsOne.StyleController = Me.LayoutControl2
        Me.chkSameCostsAsOne.TabIndex = 8
        Me.chkSameCostsAsOne.Visible = False
        '
        'tsPrintDuesList
        '
        Me.tsPrintDuesList.EditValue = True
        Me.tsPrintDuesList.Location = New System.Drawing.Point(5, 175)
        Me.tsPrintDuesList.Name = "tsPrintDuesList"
        Me.tsPrintDuesList.Properties.OffText = "خیر"
        Me.tsPrintDuesList.Properties.OnText = "بلی"
        Me.tsPrintDuesList.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintDuesList.StyleController = Me.LayoutControl2
        Me.tsPrintDuesList.TabIndex = 53
        '
        'chkPrintCostFullName
        '
        Me.chkPrintCostFullName.Location = New System.Drawing.Point(11, 433)
        Me.chkPrintCostFullName.Name = "chkPrintCostFullName"
        Me.chkPrintCostFullName.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrintCostFullName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrintCostFullName.Properties.Caption = "چاپ نام کامل هزینه"
        Me.chkPrintCostFullName.Size = New System.Drawing.Size(433, 19)
        Me.chkPrintCostFullName.StyleController = Me.LayoutControl2
        Me.chkPrintCostFullName.TabIndex = 6
        '
        'tsPrintEkhtar
        '
        Me.tsPrintEkhtar.EditValue = True
        Me.tsPrintEkhtar.Location = New System.Drawing.Point(5, 57)
        Me.tsPrintEkhtar.Name = "tsPrintEkhtar"
        Me.tsPrintEkhtar.Properties.OffText = "خیر"
        Me.tsPrintEkhtar.Properties.OnText = "بلی"
        Me.tsPrintEkhtar.Size = New System.Drawing.Size(196, 24)
        Me.tsPrintEkhtar.StyleController = Me.LayoutControl2
        Me.tsPrintEkhtar.TabIndex = 52
        '
        'btnSaveEkhtar
        '
        Me.btnSaveEkhtar.Image = CType(resources.GetObject("btnSaveEkhtar.Image"), System.Drawing.Image)
        Me.btnSaveEkhtar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSaveEkhtar.Location = New System.Drawing.Point(11, 115)
        Me.btnSaveEkhtar.Name = "btnSaveEkhtar"
        Me.btnSaveEkhtar.Size = New System.Drawing.Size(24, 22)
        Me.btnSaveEkhtar.StyleController = Me.LayoutControl2
        Me.btnSaveEkhtar.TabIndex = 58
        Me.btnSaveEkhtar.Text = "SimpleButton1"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem26, Me.EmptySpaceItem7, Me.lcgPrintEkhtar, Me.LayoutControlItem25, Me.LayoutControlItem8, Me.lcgDuesOptions, Me.lciPrintExpenseList, Me.lcgExpenseOptions, Me.lciPrintDispensedIncome, Me.LayoutControlItem5, Me.lcgComment, Me.lciPrintOwnerInfo, Me.LayoutControlItem6, Me.lciCustomTitle, Me.lciPrintUnitAssets, Me.lciPrintDiscounts})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(455, 705)
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.tsPrintEkhtar
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(449, 28)
        Me.LayoutControlItem26.Text = "اخطار ها"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(246, 13)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 689)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(449, 10)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgPrintEkhtar
        '
        Me.lcgPrintEkhtar.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28, Me.LayoutControlItem27, Me.LayoutControlItem29})
        Me.lcgPrintEkhtar.Location = New System.Drawing.Point(0, 80)
        Me.lcgPrintEkhtar.Name = "lcgPrintEkhtar"
        Me.lcgPrintEkhtar.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lcgPrintEkhtar.Size = New System.Drawing.Size(449, 62)
        Me.lcgPrintEkhtar.TextVisible = False
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.CalcEditEkhtar
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(437, 24)
        Me.LayoutControlItem28.Text = "نمایش مبلغ اقساط در فاکتور های با کد ابطال کننده درآمد"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(246, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.MemoExEditEkhtar
        Me.LayoutControlItem27.Location = New System.Drawing.Point(28, 24)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(409, 26)
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnSaveEkhtar
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem29.MaxSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem29.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.tsPrintChargeCalcKind
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 142)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(449, 28)
        Me.LayoutControlItem25.Text = "نمایش روش محاسبه عوارض بر اساس مبلغ هر واحد"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(246, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.tsPrintDuesList
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 170)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(449, 28)
        Me.LayoutControlItem8.Text = "چاپ جزئیات صورت حساب ها"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(246, 13)
        '
        'lcgDuesOptions
        '
        Me.lcgDuesOptions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem15, Me.LayoutControlItem30, Me.lciSeparatePersonsDues, Me.lciShowFormerlyPersonsDues, Me.LayoutControlItem11})
        Me.lcgDuesOptions.Location = New System.Drawing.Point(0, 198)
        Me.lcgDuesOptions.Name = "lcgDuesOptions"
        Me.lcgDuesOptions.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lcgDuesOptions.Size = New System.Drawing.Size(449, 173)
        Me.lcgDuesOptions.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.chkPrintJariDues
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.chkPrintOtherCharges
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.chkPrintDuesSeparately
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.chkPrintOldDuesAsSummary
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 92)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextVisible = False
        '
        'lciSeparatePersonsDues
        '
        Me.lciSeparatePersonsDues.Control = Me.chkSeparatePersonsDues
        Me.lciSeparatePersonsDues.Enabled = False
        Me.lciSeparatePersonsDues.Location = New System.Drawing.Point(0, 69)
        Me.lciSeparatePersonsDues.Name = "lciSeparatePersonsDues"
        Me.lciSeparatePersonsDues.Size = New System.Drawing.Size(437, 23)
        Me.lciSeparatePersonsDues.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSeparatePersonsDues.TextVisible = False
        '
        'lciShowFormerlyPersonsDues
        '
        Me.lciShowFormerlyPersonsDues.Control = Me.chkShowFormerlyPersonsDues
        Me.lciShowFormerlyPersonsDues.Location = New System.Drawing.Point(0, 115)
        Me.lciShowFormerlyPersonsDues.Name = "lciShowFormerlyPersonsDues"
        Me.lciShowFormerlyPersonsDues.Size = New System.Drawing.Size(437, 23)
        Me.lciShowFormerlyPersonsDues.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowFormerlyPersonsDues.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.chkPrintDuesDeadlineDate
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 138)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lciPrintExpenseList
        '
        Me.lciPrintExpenseList.Control = Me.tsPrintExpenseList
        Me.lciPrintExpenseList.Location = New System.Drawing.Point(0, 371)
        Me.lciPrintExpenseList.Name = "lciPrintExpenseList"
        Me.lciPrintExpenseList.Size = New System.Drawing.Size(449, 28)
        Me.lciPrintExpenseList.Text = "چاپ جزئیات هزینه ها"
        Me.lciPrintExpenseList.TextSize = New System.Drawing.Size(246, 13)
        '
        'lcgExpenseOptions
        '
        Me.lcgExpenseOptions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem9, Me.lciGroupExpensesBy, Me.LayoutControlItem1, Me.lciPrintCostComment, Me.lciPrintExpensePeriod})
        Me.lcgExpenseOptions.Location = New System.Drawing.Point(0, 399)
        Me.lcgExpenseOptions.Name = "lcgExpenseOptions"
        Me.lcgExpenseOptions.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lcgExpenseOptions.Size = New System.Drawing.Size(449, 128)
        Me.lcgExpenseOptions.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkPrintCostFullName
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkSameCostsAsOne
        Me.LayoutControlItem9.Location = New System.Drawing.Point(276, 46)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(161, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'lciGroupExpensesBy
        '
        Me.lciGroupExpensesBy.Control = Me.cmbGroupExpensesBy
        Me.lciGroupExpensesBy.Location = New System.Drawing.Point(0, 46)
        Me.lciGroupExpensesBy.Name = "lciGroupExpensesBy"
        Me.lciGroupExpensesBy.Size = New System.Drawing.Size(276, 24)
        Me.lciGroupExpensesBy.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGroupExpensesBy.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chkDontPrintExpenseWhenIsZero
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(437, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lciPrintCostComment
        '
        Me.lciPrintCostComment.Control = Me.chkPrintCostComment
        Me.lciPrintCostComment.Enabled = False
        Me.lciPrintCostComment.Location = New System.Drawing.Point(0, 93)
        Me.lciPrintCostComment.Name = "lciPrintCostComment"
        Me.lciPrintCostComment.Size = New System.Drawing.Size(437, 23)
        Me.lciPrintCostComment.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPrintCostComment.TextVisible = False
        '
        'lciPrintExpensePeriod
        '
        Me.lciPrintExpensePeriod.Control = Me.chkPrintExpensePeriod
        Me.lciPrintExpensePeriod.Enabled = False
        Me.lciPrintExpensePeriod.Location = New System.Drawing.Point(0, 70)
        Me.lciPrintExpensePeriod.Name = "lciPrintExpensePeriod"
        Me.lciPrintExpensePeriod.Size = New System.Drawing.Size(437, 23)
        Me.lciPrintExpensePeriod.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPrintExpensePeriod.TextVisible = False
        '
        'lciPrintDispensedIncome
        '
        Me.lciPrintDispensedIncome.Control = Me.tsPrintIncomeList
        Me.lciPrintDispensedIncome.Location = New System.Drawing.Point(0, 555)
        Me.lciPrintDispensedIncome.Name = "lciPrintDispensedIncome"
        Me.lciPrintDispensedIncome.Size = New System.Drawing.Size(449, 28)
        Me.lciPrintDispensedIncome.Text = "چاپ جزئیات درآمد ها"
        Me.lciPrintDispensedIncome.TextSize = New System.Drawing.Size(246, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.tsPrintComment
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 611)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(449, 28)
        Me.LayoutControlItem5.Text = "چاپ توضیحات"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(246, 13)
        '
        'lcgComment
        '
        Me.lcgComment.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.lcgComment.Location = New System.Drawing.Point(0, 639)
        Me.lcgComment.Name = "lcgComment"
        Me.lcgComment.Size = New System.Drawing.Size(449, 50)
        Me.lcgComment.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.MemoExEditComment
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(425, 26)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'lciPrintOwnerInfo
        '
        Me.lciPrintOwnerInfo.Control = Me.tsPrintOwnerInfo
        Me.lciPrintOwnerInfo.Location = New System.Drawing.Point(0, 24)
        Me.lciPrintOwnerInfo.Name = "lciPrintOwnerInfo"
        Me.lciPrintOwnerInfo.Size = New System.Drawing.Size(449, 28)
        Me.lciPrintOwnerInfo.Text = "چاپ عنوان و آدرس"
        Me.lciPrintOwnerInfo.TextSize = New System.Drawing.Size(246, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.chkUseCustomTitle
        Me.LayoutControlItem6.Location = New System.Drawing.Point(215, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(234, 24)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lciCustomTitle
        '
        Me.lciCustomTitle.Control = Me.txtCustomTitle
        Me.lciCustomTitle.Location = New System.Drawing.Point(0, 0)
        Me.lciCustomTitle.Name = "lciCustomTitle"
        Me.lciCustomTitle.Size = New System.Drawing.Size(215, 24)
        Me.lciCustomTitle.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCustomTitle.TextVisible = False
        '
        'lciPrintUnitAssets
        '
        Me.lciPrintUnitAssets.Control = Me.tsPrintUnitAssets
        Me.lciPrintUnitAssets.Location = New System.Drawing.Point(0, 527)
        Me.lciPrintUnitAssets.Name = "lciPrintUnitAssets"
        Me.lciPrintUnitAssets.Size = New System.Drawing.Size(449, 28)
        Me.lciPrintUnitAssets.Text = "اطلاعات متراژ و عوارض واحد"
        Me.lciPrintUnitAssets.TextSize = New System.Drawing.Size(246, 13)
        '
        'lciPrintDiscounts
        '
        Me.lciPrintDiscounts.Control = Me.tsPrintDiscounts
        Me.lciPrintDiscounts.Location = New System.Drawing.Point(0, 583)
        Me.lciPrintDiscounts.Name = "lciPrintDiscounts"
        Me.lciPrintDiscounts.Size = New System.Drawing.Size(449, 28)
        Me.lciPrintDiscounts.Text = "چاپ جزئیات تخفیفات"
        Me.lciPrintDiscounts.TextSize = New System.Drawing.Size(246, 13)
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
        Me.hideContainerRight.Controls.Add(Me.DockPanel2)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(946, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 587)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("a30c1a0c-9727-4cb4-a5a8-9f3c8c0f00e0")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(430, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(430, 587)
        Me.DockPanel1.TabText = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(421, 560)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("73c985cc-e044-4bff-875e-4d57d18b920d")
        Me.DockPanel2.Image = CType(resources.GetObject("DockPanel2.Image"), System.Drawing.Image)
        Me.DockPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel2.Options.AllowDockBottom = False
        Me.DockPanel2.Options.AllowDockFill = False
        Me.DockPanel2.Options.AllowDockLeft = False
        Me.DockPanel2.Options.AllowDockTop = False
        Me.DockPanel2.Options.AllowFloating = False
        Me.DockPanel2.Options.FloatOnDblClick = False
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.Options.ShowMaximizeButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(464, 200)
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(464, 587)
        Me.DockPanel2.TabText = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(455, 560)
        Me.DockPanel2_Container.TabIndex = 0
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
        'optGhabzCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(984, 587)
        Me.Controls.Add(Me.LayoutControl3)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 500)
        Me.Name = "optGhabzCharge"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "چاپ صورت حسابها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsShowTenantDuesForOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowOwnerDuesForTenant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithEmptyUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsDecreaseCashierFromDebit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowOwnerDuesForTenant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowTenantDuesForOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsPrintDiscounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintCostComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintDuesDeadlineDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintUnitAssets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseCustomTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowFormerlyPersonsDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDontPrintExpenseWhenIsZero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSeparatePersonsDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintExpensePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintOldDuesAsSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintOwnerInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditEkhtar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintDuesSeparately.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintOtherCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintChargeCalcKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintIncomeList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintJariDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintExpenseList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditEkhtar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSameCostsAsOne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintDuesList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintCostFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintEkhtar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPrintEkhtar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgDuesOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSeparatePersonsDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowFormerlyPersonsDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintExpenseList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgExpenseOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupExpensesBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintCostComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintExpensePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintDispensedIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintOwnerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCustomTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
