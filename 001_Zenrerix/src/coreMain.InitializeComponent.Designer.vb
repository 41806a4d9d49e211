Partial Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSodourGhabz = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddDebit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllDues = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiscounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecurringIncomes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListCharge = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuick = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSavabegh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLockUnlockCredit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHazineha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecurringCosts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChecks = New DevExpress.XtraBars.BarSubItem()
        Me.btnLoan = New DevExpress.XtraBars.BarSubItem()
        Me.btnAcountTransfer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExtraTransactions = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContracts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssets = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtnExit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPeople = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnits = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnGroups = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssetTypes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuesKinds = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHazinehKind = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFormula = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZaribTabaghat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPenaltyProfiles = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEncouragementProfiles = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAppSetting = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecPaySettings = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReportsSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUserManagement = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangePassword = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBackupRestore = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSystemStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.rgbiSkins = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.btnMaliShakhs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBedehkaran = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBestankaran = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnitDues = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMahianehBedehiVahedha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuesReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYearlyDuesReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGoodDealers = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaliMojtama = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTrakoneshha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostsReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMoshakhkhasatVahedha = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnitRentStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnResidenceChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSMSList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSMSSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSMSLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalls = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDabirkhaneh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKBCorrect = New DevExpress.XtraBars.BarButtonItem()
        Me.btnQuickHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStepByStepHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMychHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShowDifference = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAboat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCheckNewVersion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeList = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExtendSupport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBuySupport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWebsite = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInstagram = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTelegram = New DevExpress.XtraBars.BarButtonItem()
        Me.btnemail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAnyDesk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUltraViewer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSupRemo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRemoteAccessHowTo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRobotDemo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSend2WebService = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncOnlinePayments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSend2Kiosk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSyncKioskPayments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpenMych = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAppGet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAppHowTo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPDFWithPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPDFWithoutPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostsFromMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrePayments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExpensesFromSubMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostChart = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCostPerUnits = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaliShakhsFromMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaliShakhsSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTarazMaliFromMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVirtualAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTrakoneshhaFromMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAccountsStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCurrentVersion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllVersions = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContractSamples = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUsefulInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAboutBuildingExp = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecChecks = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIssuedCheque = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuaranteeCheques = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGrantedLoans = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReceivedLaons = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItemToday = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarStaticItemEndSupport = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItemExtendSupport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItemSetAutoBackup = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupSayer = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupUpgrade = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupExtendSupport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribpagegrpSWLinks = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageOnlineAccess = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribpagegrpSyncWithWeb = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.dmPardakhtha = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmCosts = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmPersonsFinancialsReport = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmTarazMali = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmTarakoneshha = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmChangeList = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.dmWebSite = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarNotification = New DevExpress.XtraBars.Bar()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanelQuickAccessToPerson = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanelQuickAccessToUnit = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanelQuickSearch = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanelNotifications = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.QucikAccessPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnitCount = New DevExpress.XtraEditors.LabelControl()
        Me.lblAllMetrazh = New DevExpress.XtraEditors.LabelControl()
        Me.lblAllPersonCount = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControlSakenin = New DevExpress.XtraCharts.ChartControl()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtMojodi = New DevExpress.XtraEditors.TextEdit()
        Me.btnViewAccountTransactions = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.txtAmalkard = New DevExpress.XtraEditors.TextEdit()
        Me.cmbDuesType = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtNotPaidDues = New DevExpress.XtraEditors.TextEdit()
        Me.btnViewNotPaidDues = New DevExpress.XtraEditors.SimpleButton()
        Me.WidgetMonthlyCharges1 = New Zenrerix.widgetDues()
        Me.WidgetDakhlKharj1 = New Zenrerix.widgetDakhlKharj()
        Me.WidgetCostsAsPieChart1 = New Zenrerix.widgetCostsAsPieChart()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.tsWithHistory = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbPersonUnits = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.lblPersonPhones = New DevExpress.XtraEditors.TextEdit()
        Me.lblPersonDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblPersonCredit = New DevExpress.XtraEditors.TextEdit()
        Me.lblPersonLockCredit = New DevExpress.XtraEditors.TextEdit()
        Me.btnQuickSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPersonDuesSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMaliShakhsSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSavabeghSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSodourGhabzShakhs = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSodourGhabzVahed = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBargeTasvieh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPaymentReturn = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTransferCredit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEkhtarieh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPersonAssets = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEditSMSText = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSendOneSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.UnitSelector1 = New Zenrerix.UnitSelector()
        Me.lblUnitsOwnerName = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnitsTenantName = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnitsDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnitsPhones = New DevExpress.XtraEditors.TextEdit()
        Me.btnUnitDuesSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDuesOfUnitSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSodourGhabzVahedSideBar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnitChangeOwnerSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnitChangeTenantSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnitResidenceChangeSideBar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnitChangeInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEkhtariehForUnit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPersonsAssets = New DevExpress.XtraGrid.GridControl()
        Me.btnAddDues = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddMonthlyCharge = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddDuesFromExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCalcAndInsertPenalty = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciCurrentUser = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItemSpaceUnderCurrentUser = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgUnits = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSakeninChart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgMojodiAmalkard = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.lcgMojodi = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciViewAccountTransactions = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAmalkardGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgBedehi = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNotPaidDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciViewNotPaidDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgChargeChart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgDakhlKharjChart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgExpChart = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItemPictureAsMain = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSideBarPersonUnits = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonPhones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonLockCredit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciQuickSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonDuesSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMaliShakhsSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSavabeghSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSodourGhabzShakhs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSodourGhabzVahed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciBargeTasvieh = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaymentReturn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEkhtarieh = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonAssets = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSMSText = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSendOneSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitsPhones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitDuesSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDuesOfUnitSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSodourGhabzVahed2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitChangeOwnerSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitChangeTenantSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitResidenceChangeSideBar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitChangeInfo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEkhtariehForUnit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgPersonsAssets = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TileViewPersonsAssets = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumnAssetTypeID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnAssetNumber = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnAssetComment = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnAssetID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnAssetPersonUnitID = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnGroupId = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnUnitId = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumnPersonId = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.grdNotifications = New DevExpress.XtraGrid.GridControl()
        Me.GridViewNotifications = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNotificationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotificationText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerLoad1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerLoad2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControlSakenin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPersonsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNotifications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage4, Me.RibbonPage6, Me.RibbonPage8, Me.RibbonPageOnlineAccess})
        Me.RibbonControl1.SelectedPage = Me.RibbonPage1
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup15})
        Me.RibbonPage1.Text = "عملیات"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSodourGhabz)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddDebit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAllDues)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDiscounts)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecurringIncomes)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnListCharge)
        Me.RibbonPageGroup1.Text = "شارژ و عوارض"
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnQuick)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSavabegh)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnLockUnlockCredit)
        Me.RibbonPageGroup2.Text = "دریافت ها"
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnHazineha)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRecurringCosts)
        Me.RibbonPageGroup3.Text = "درآمد ها و هزینه ها"
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnChecks)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnLoan)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnAcountTransfer)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnExtraTransactions)
        Me.RibbonPageGroup4.Text = "چک ها، وام ها و حساب ها"
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnContracts)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnAssets)
        Me.RibbonPageGroup5.Text = "قراردادها و اموال"
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarBtnExit)
        Me.RibbonPageGroup15.Text = "خروج"
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup10, Me.RibbonPageGroup11})
        Me.RibbonPage2.Text = "اطلاعات پایه"
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnPeople)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnUnits)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BtnGroups)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnAccounts)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnAssetTypes)
        Me.RibbonPageGroup6.Text = "ساختمان"
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnDuesKinds)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnHazinehKind)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnFormula)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnZaribTabaghat)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnPenaltyProfiles)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnEncouragementProfiles)
        Me.RibbonPageGroup10.Text = "تعاریف"
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnAppSetting)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnRecPaySettings)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnReportsSettings)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnUserManagement)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnChangePassword)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnBackupRestore)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnSystemStatus)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.rgbiSkins)
        Me.RibbonPageGroup11.Text = "تنظیمات"
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup12, Me.RibbonPageGroup13})
        Me.RibbonPage4.Text = "گزارشات"
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnMaliShakhs)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnBedehkaran)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnBestankaran)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnUnitDues)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnMahianehBedehiVahedha)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnDuesReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnYearlyDuesReport)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnGoodDealers)
        Me.RibbonPageGroup7.Text = "اشخاص و واحدها"
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnMaliMojtama)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnTrakoneshha)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnCostsReport)
        Me.RibbonPageGroup12.Text = "مالی"
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnMoshakhkhasatVahedha)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnUnitRentStatus)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnResidenceChanges)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnLog)
        Me.RibbonPageGroup13.Text = "ساختمان"
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroupSayer})
        Me.RibbonPage6.Text = "ابزار"
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnSMSList)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnSMSSettings)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnSMSLog)
        Me.RibbonPageGroup14.Text = "پیامک"
        Me.RibbonPageGroupSayer.ItemLinks.Add(Me.btnNotes)
        Me.RibbonPageGroupSayer.ItemLinks.Add(Me.btnCalls)
        Me.RibbonPageGroupSayer.ItemLinks.Add(Me.btnDabirkhaneh)
        Me.RibbonPageGroupSayer.ItemLinks.Add(Me.btnKBCorrect)
        Me.RibbonPageGroupSayer.Text = "سایر"
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup19, Me.RibbonPageGroupUpgrade, Me.RibbonPageGroupExtendSupport, Me.ribpagegrpSWLinks})
        Me.RibbonPage8.Text = "راهنما"
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnQuickHelp)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnStepByStepHelp)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnMychHelp)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnShowDifference)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnAboat)
        Me.RibbonPageGroup19.Text = "راهنما"
        Me.RibbonPageGroupUpgrade.ItemLinks.Add(Me.btnCheckNewVersion)
        Me.RibbonPageGroupUpgrade.ItemLinks.Add(Me.btnChangeList)
        Me.RibbonPageGroupUpgrade.Text = "نسخه ها"
        Me.RibbonPageGroupExtendSupport.ItemLinks.Add(Me.btnExtendSupport)
        Me.RibbonPageGroupExtendSupport.ItemLinks.Add(Me.btnBuySupport)
        Me.RibbonPageGroupExtendSupport.Text = "پشتیبانی"
        Me.ribpagegrpSWLinks.ItemLinks.Add(Me.btnWebsite)
        Me.ribpagegrpSWLinks.ItemLinks.Add(Me.btnInstagram)
        Me.ribpagegrpSWLinks.ItemLinks.Add(Me.btnTelegram)
        Me.ribpagegrpSWLinks.ItemLinks.Add(Me.btnemail)
        Me.ribpagegrpSWLinks.Text = "ارتباط با ما"
        Me.RibbonPageOnlineAccess.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.ribpagegrpSyncWithWeb, Me.RibbonPageGroup8})
        Me.RibbonPageOnlineAccess.Text = "دسترسی آنلاین"
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnAnyDesk)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnUltraViewer)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnSupRemo)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnRemoteAccessHowTo)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnRobotDemo)
        Me.RibbonPageGroup9.Text = "پشتیبانی از راه دور"
        Me.ribpagegrpSyncWithWeb.ItemLinks.Add(Me.btnSend2WebService)
        Me.ribpagegrpSyncWithWeb.ItemLinks.Add(Me.btnSyncOnlinePayments)
        Me.ribpagegrpSyncWithWeb.ItemLinks.Add(Me.btnSend2Kiosk)
        Me.ribpagegrpSyncWithWeb.ItemLinks.Add(Me.btnSyncKioskPayments)
        Me.ribpagegrpSyncWithWeb.ItemLinks.Add(Me.btnOpenMych)
        Me.ribpagegrpSyncWithWeb.Text = "همگام سازی"
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnAppGet)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnAppHowTo)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPDFWithPayment)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPDFWithoutPayment)
        Me.RibbonPageGroup8.Text = "اپلیکیشن و قبض"
        Me.btnSodourGhabz.Caption = "صدور صورتحساب"
        Me.btnAddDebit.ActAsDropDown = True
        Me.btnAddDebit.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnAddDebit.Caption = "صدور عوارض و شارژ"
        Me.btnAddDebit.DropDownControl = Me.PopupControlContainer1
        Me.btnAllDues.Caption = "لیست بدهی ها"
        Me.btnDiscounts.Caption = "تخفیف ها"
        Me.btnRecurringIncomes.Caption = "عوارض تکراری"
        Me.btnListCharge.Caption = "لیست شارژ"
        Me.btnQuick.Caption = "پرداخت و رسید"
        Me.btnSavabegh.Caption = "سوابق دریافت ها"
        Me.btnLockUnlockCredit.Caption = "قفل اعتبار"
        Me.btnHazineha.ActAsDropDown = True
        Me.btnHazineha.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnHazineha.Caption = "مدیریت درآمد ها و هزینه ها"
        Me.btnHazineha.DropDownControl = Me.dmPardakhtha
        Me.btnRecurringCosts.Caption = "هزینه های تکراری"
        Me.btnChecks.Caption = "چک ها"
        Me.btnChecks.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecChecks), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIssuedCheque), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuaranteeCheques)})
        Me.btnLoan.Caption = "وام ها"
        Me.btnLoan.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrantedLoans), New DevExpress.XtraBars.LinkPersistInfo(Me.btnReceivedLaons)})
        Me.btnAcountTransfer.Caption = "انتقال بین حساب ها"
        Me.btnExtraTransactions.Caption = "تراکنش های بانکی"
        Me.btnContracts.Caption = "مدیریت قراردادها"
        Me.btnAssets.Caption = "اموال ساختمان"
        Me.BarBtnExit.Caption = "خروج"
        Me.btnPeople.Caption = "اشخاص / کاربران"
        Me.btnUnits.Caption = "مدیریت واحد های ساختمان"
        Me.BtnGroups.Caption = "بلوک ها"
        Me.btnAccounts.Caption = "حسابها"
        Me.btnAssetTypes.Caption = "انواع دارایی"
        Me.btnDuesKinds.Caption = "انواع عوارض"
        Me.btnHazinehKind.Caption = "انواع هزینه"
        Me.btnFormula.Caption = "فرمول شارژ"
        Me.btnZaribTabaghat.Caption = "ضریب طبقات"
        Me.btnPenaltyProfiles.Caption = "جریمه ها"
        Me.btnEncouragementProfiles.Caption = "تشویق ها"
        Me.btnAppSetting.Caption = "تنظیمات"
        Me.btnRecPaySettings.Caption = "تنظیمات دریافت و پرداخت"
        Me.btnReportsSettings.Caption = "تنظیمات گزارش ها"
        Me.btnUserManagement.Caption = "مدیریت کاربران"
        Me.btnChangePassword.Caption = "تغییر رمز عبور"
        Me.btnBackupRestore.Caption = "پشتیبان گیری"
        Me.btnSystemStatus.Caption = "وضعیت سیستم"
        Me.rgbiSkins.Caption = "پوسته"
        GalleryItemGroup1.Caption = "پوسته ها"
        Me.rgbiSkins.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.btnMaliShakhs.ActAsDropDown = True
        Me.btnMaliShakhs.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnMaliShakhs.Caption = "گزارش شخصی"
        Me.btnMaliShakhs.DropDownControl = Me.dmPersonsFinancialsReport
        Me.btnBedehkaran.Caption = "بدهکاران"
        Me.btnBestankaran.Caption = "بستانکاران"
        Me.btnUnitDues.Caption = "وضعیت مالی واحد"
        Me.btnMahianehBedehiVahedha.Caption = "بدهی ماهیانه واحدها"
        Me.btnDuesReport.Caption = "گزارش بدهی ها"
        Me.btnYearlyDuesReport.Caption = "بدهی های سالانه"
        Me.btnGoodDealers.Caption = "خوش حسابان"
        Me.btnMaliMojtama.ActAsDropDown = True
        Me.btnMaliMojtama.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnMaliMojtama.Caption = "تراز مالی"
        Me.btnMaliMojtama.DropDownControl = Me.dmTarazMali
        Me.btnTrakoneshha.ActAsDropDown = True
        Me.btnTrakoneshha.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnTrakoneshha.Caption = "تراکنش ها"
        Me.btnTrakoneshha.DropDownControl = Me.dmTarakoneshha
        Me.btnCostsReport.ActAsDropDown = True
        Me.btnCostsReport.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnCostsReport.Caption = "گزارش هزینه ها"
        Me.btnCostsReport.DropDownControl = Me.dmCosts
        Me.btnMoshakhkhasatVahedha.Caption = "مشخصات واحدها"
        Me.btnUnitRentStatus.Caption = "واحدهای بدون مستاجر"
        Me.btnResidenceChanges.Caption = "جابجایی ساکنین"
        Me.btnLog.Caption = "سوابق تغییرات"
        Me.btnSMSList.Caption = "ارسال پیامک"
        Me.btnSMSSettings.Caption = "تنظیمات پیامک"
        Me.btnSMSLog.Caption = "گزارش پیامک ها"
        Me.btnNotes.Caption = "یادداشت ها"
        Me.btnCalls.Caption = "تماس ها"
        Me.btnDabirkhaneh.Caption = "دبیرخانه"
        Me.btnKBCorrect.Caption = "اصلاح کد حساب ها"
        Me.btnQuickHelp.Caption = "راهنمای سریع"
        Me.btnStepByStepHelp.Caption = "راهنمای گام به گام"
        Me.btnMychHelp.Caption = "راهنمای پرتال"
        Me.btnShowDifference.Caption = "تفاوت نسخه ها"
        Me.btnAboat.Caption = "درباره"
        Me.btnCheckNewVersion.Caption = "بررسی نسخه جدید"
        Me.btnChangeList.ActAsDropDown = True
        Me.btnChangeList.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnChangeList.Caption = "تغییرات نسخه ها"
        Me.btnChangeList.DropDownControl = Me.dmChangeList
        Me.btnExtendSupport.Caption = "تمدید پشتیبانی"
        Me.btnBuySupport.Caption = "خرید پشتیبانی"
        Me.btnWebsite.ActAsDropDown = True
        Me.btnWebsite.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnWebsite.Caption = "وب سایت"
        Me.btnWebsite.DropDownControl = Me.dmWebSite
        Me.btnInstagram.Caption = "اینستاگرام"
        Me.btnTelegram.Caption = "تلگرام"
        Me.btnemail.Caption = "ایمیل"
        Me.btnAnyDesk.Caption = "AnyDesk"
        Me.btnUltraViewer.Caption = "UltraViewer"
        Me.btnSupRemo.Caption = "SupRemo"
        Me.btnRemoteAccessHowTo.Caption = "راهنمای پشتیبانی از راه دور"
        Me.btnRobotDemo.Caption = "ربات پشتیبانی"
        Me.btnSend2WebService.Caption = "ارسال به وب"
        Me.btnSyncOnlinePayments.Caption = "دریافت پرداخت های آنلاین"
        Me.btnSend2Kiosk.Caption = "ارسال به کیوسک"
        Me.btnSyncKioskPayments.Caption = "دریافت پرداخت های کیوسک"
        Me.btnOpenMych.Caption = "پرتال ساختمان"
        Me.btnAppGet.Caption = "دریافت اپلیکیشن"
        Me.btnAppHowTo.Caption = "راهنمای اپلیکیشن"
        Me.btnPDFWithPayment.Caption = "قبض PDF با پرداخت"
        Me.btnPDFWithoutPayment.Caption = "قبض PDF بدون پرداخت"
        Me.btnCostsFromMenu.Caption = "هزینه ها"
        Me.btnPrePayments.Caption = "پیش پرداخت ها"
        Me.btnExpensesFromSubMenu.Caption = "گزارش هزینه ها"
        Me.btnCostChart.Caption = "نمودار درآمد و هزینه"
        Me.btnCostPerUnits.Caption = "سهم واحدها از هزینه ها"
        Me.btnMaliShakhsFromMenu.Caption = "گزارش شخصی"
        Me.btnMaliShakhsSummary.Caption = "خلاصه وضعیت اشخاص"
        Me.btnTarazMaliFromMenu.Caption = "تراز مالی"
        Me.btnVirtualAccounts.Caption = "حساب های مجازی"
        Me.btnTrakoneshhaFromMenu.Caption = "تراکنش ها"
        Me.btnAccountsStatus.Caption = "گردش حساب ها"
        Me.btnCurrentVersion.Caption = "نسخه جاری"
        Me.btnAllVersions.Caption = "همه نسخه ها"
        Me.btnContractSamples.Caption = "نمونه قراردادها"
        Me.btnUsefulInfo.Caption = "اطلاعات مفید"
        Me.btnAboutBuildingExp.Caption = "قانون هزینه های ساختمان"
        Me.btnRecChecks.Caption = "چک های دریافتی"
        Me.btnIssuedCheque.Caption = "چک های پرداختی"
        Me.btnGuaranteeCheques.Caption = "چک های ضمانت"
        Me.btnGrantedLoans.Caption = "وام های اعطایی"
        Me.btnReceivedLaons.Caption = "دریافت وام"
        Me.BarStaticItemEndSupport.Caption = "پشتیبانی"
        Me.BarButtonItemExtendSupport.Caption = "تمدید پشتیبانی"
        Me.BarStaticItemSetAutoBackup.Caption = "پشتیبان گیری خودکار"
        Me.dmPardakhtha.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCostsFromMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrePayments)})
        Me.dmPardakhtha.Manager = Me.BarManager1
        Me.dmCosts.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExpensesFromSubMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCostChart), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCostPerUnits)})
        Me.dmCosts.Manager = Me.BarManager1
        Me.dmPersonsFinancialsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnMaliShakhsFromMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMaliShakhsSummary)})
        Me.dmPersonsFinancialsReport.Manager = Me.BarManager1
        Me.dmTarazMali.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTarazMaliFromMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVirtualAccounts)})
        Me.dmTarazMali.Manager = Me.BarManager1
        Me.dmTarakoneshha.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTrakoneshhaFromMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAccountsStatus)})
        Me.dmTarakoneshha.Manager = Me.BarManager1
        Me.dmChangeList.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentVersion), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAllVersions)})
        Me.dmChangeList.Manager = Me.BarManager1
        Me.dmWebSite.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnContractSamples), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUsefulInfo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAboutBuildingExp)})
        Me.dmWebSite.Manager = Me.BarManager1
        Me.PopupControlContainer1.Controls.Add(Me.LayoutControl2)
        Me.PopupControlContainer1.Manager = Me.BarManager1
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Size = New System.Drawing.Size(230, 160)
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.BarNotification})
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.Form = Me
        Me.BarNotification.BarName = "BarNotification"
        Me.BarNotification.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.BarNotification.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarHeaderItemToday), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItemEndSupport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExtendSupport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItemSetAutoBackup)})
        Me.BarNotification.Text = "BarNotification"
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Name = "barDockControlBottom"
        Me.barDockControlBottom.Size = New System.Drawing.Size(1184, 26)
        Me.DockManager1.Form = Me
        Me.DockPanelQuickAccessToPerson.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanelQuickAccessToPerson.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelQuickAccessToPerson.Name = "DockPanelQuickAccessToPerson"
        Me.DockPanelQuickAccessToPerson.Size = New System.Drawing.Size(260, 600)
        Me.DockPanelQuickAccessToPerson.Text = "دسترسی سریع به اشخاص"
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl3)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanelQuickAccessToUnit.Controls.Add(Me.ControlContainer1)
        Me.DockPanelQuickAccessToUnit.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelQuickAccessToUnit.Name = "DockPanelQuickAccessToUnit"
        Me.DockPanelQuickAccessToUnit.Size = New System.Drawing.Size(260, 600)
        Me.DockPanelQuickAccessToUnit.Text = "دسترسی سریع به واحدها"
        Me.ControlContainer1.Controls.Add(Me.LayoutControl4)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.DockPanelQuickSearch.Controls.Add(Me.ControlContainer2)
        Me.DockPanelQuickSearch.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanelQuickSearch.Name = "DockPanelQuickSearch"
        Me.DockPanelQuickSearch.Size = New System.Drawing.Size(260, 600)
        Me.DockPanelQuickSearch.Text = "دارایی اشخاص"
        Me.ControlContainer2.Controls.Add(Me.LayoutControl5)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.DockPanelNotifications.Controls.Add(Me.ControlContainer3)
        Me.DockPanelNotifications.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.DockPanelNotifications.Name = "DockPanelNotifications"
        Me.DockPanelNotifications.Size = New System.Drawing.Size(1184, 160)
        Me.DockPanelNotifications.Text = "اعلان ها"
        Me.ControlContainer3.Controls.Add(Me.grdNotifications)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.QucikAccessPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.QucikAccessPanel.Name = "QucikAccessPanel"
        Me.QucikAccessPanel.Text = "دسترسی سریع"
        Me.QucikAccessPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.LayoutControl1.Controls.Add(Me.txtUsername)
        Me.LayoutControl1.Controls.Add(Me.lblUnitCount)
        Me.LayoutControl1.Controls.Add(Me.lblAllMetrazh)
        Me.LayoutControl1.Controls.Add(Me.lblAllPersonCount)
        Me.LayoutControl1.Controls.Add(Me.ChartControlSakenin)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.txtMojodi)
        Me.LayoutControl1.Controls.Add(Me.btnViewAccountTransactions)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.txtAmalkard)
        Me.LayoutControl1.Controls.Add(Me.cmbDuesType)
        Me.LayoutControl1.Controls.Add(Me.txtNotPaidDues)
        Me.LayoutControl1.Controls.Add(Me.btnViewNotPaidDues)
        Me.LayoutControl1.Controls.Add(Me.WidgetMonthlyCharges1)
        Me.LayoutControl1.Controls.Add(Me.WidgetDakhlKharj1)
        Me.LayoutControl1.Controls.Add(Me.WidgetCostsAsPieChart1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Text = "LayoutControl1"
        Me.LayoutControl3.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl3.Controls.Add(Me.tsWithHistory)
        Me.LayoutControl3.Controls.Add(Me.cmbPersonUnits)
        Me.LayoutControl3.Controls.Add(Me.lblPersonPhones)
        Me.LayoutControl3.Controls.Add(Me.lblPersonDuesAmount)
        Me.LayoutControl3.Controls.Add(Me.lblPersonCredit)
        Me.LayoutControl3.Controls.Add(Me.lblPersonLockCredit)
        Me.LayoutControl3.Controls.Add(Me.btnQuickSideBar)
        Me.LayoutControl3.Controls.Add(Me.btnPersonDuesSideBar)
        Me.LayoutControl3.Controls.Add(Me.btnMaliShakhsSideBar)
        Me.LayoutControl3.Controls.Add(Me.btnSavabeghSideBar)
        Me.LayoutControl3.Controls.Add(Me.btnSodourGhabzShakhs)
        Me.LayoutControl3.Controls.Add(Me.btnSodourGhabzVahed)
        Me.LayoutControl3.Controls.Add(Me.btnBargeTasvieh)
        Me.LayoutControl3.Controls.Add(Me.btnPaymentReturn)
        Me.LayoutControl3.Controls.Add(Me.btnTransferCredit)
        Me.LayoutControl3.Controls.Add(Me.btnEkhtarieh)
        Me.LayoutControl3.Controls.Add(Me.btnPersonAssets)
        Me.LayoutControl3.Controls.Add(Me.MemoEditSMSText)
        Me.LayoutControl3.Controls.Add(Me.btnSendOneSMS)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup12
        Me.LayoutControl3.Text = "LayoutControl3"
        Me.LayoutControl4.Controls.Add(Me.UnitSelector1)
        Me.LayoutControl4.Controls.Add(Me.lblUnitsOwnerName)
        Me.LayoutControl4.Controls.Add(Me.lblUnitsTenantName)
        Me.LayoutControl4.Controls.Add(Me.lblUnitsDuesAmount)
        Me.LayoutControl4.Controls.Add(Me.lblUnitsPhones)
        Me.LayoutControl4.Controls.Add(Me.btnUnitDuesSideBar)
        Me.LayoutControl4.Controls.Add(Me.btnDuesOfUnitSideBar)
        Me.LayoutControl4.Controls.Add(Me.btnSodourGhabzVahedSideBar2)
        Me.LayoutControl4.Controls.Add(Me.btnUnitChangeOwnerSideBar)
        Me.LayoutControl4.Controls.Add(Me.btnUnitChangeTenantSideBar)
        Me.LayoutControl4.Controls.Add(Me.btnUnitResidenceChangeSideBar)
        Me.LayoutControl4.Controls.Add(Me.btnUnitChangeInfo)
        Me.LayoutControl4.Controls.Add(Me.btnEkhtariehForUnit)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup13
        Me.LayoutControl4.Text = "LayoutControl4"
        Me.LayoutControl5.Controls.Add(Me.grdPersonsAssets)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup14
        Me.LayoutControl5.Text = "LayoutControl5"
        Me.LayoutControl2.Controls.Add(Me.btnAddDues)
        Me.LayoutControl2.Controls.Add(Me.btnAddMonthlyCharge)
        Me.LayoutControl2.Controls.Add(Me.btnAddDuesFromExcel)
        Me.LayoutControl2.Controls.Add(Me.btnCalcAndInsertPenalty)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup9
        Me.LayoutControl2.Text = "LayoutControl2"
        Me.txtUsername.Location = New System.Drawing.Point(12, 12)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Properties.ReadOnly = True
        Me.txtUsername.Size = New System.Drawing.Size(224, 24)
        Me.lblUnitCount.Location = New System.Drawing.Point(16, 72)
        Me.lblUnitCount.Name = "lblUnitCount"
        Me.lblUnitCount.Size = New System.Drawing.Size(206, 16)
        Me.lblAllMetrazh.Location = New System.Drawing.Point(16, 92)
        Me.lblAllMetrazh.Name = "lblAllMetrazh"
        Me.lblAllMetrazh.Size = New System.Drawing.Size(206, 16)
        Me.lblAllPersonCount.Location = New System.Drawing.Point(16, 112)
        Me.lblAllPersonCount.Name = "lblAllPersonCount"
        Me.lblAllPersonCount.Size = New System.Drawing.Size(206, 16)
        Me.ChartControlSakenin.Location = New System.Drawing.Point(16, 132)
        Me.ChartControlSakenin.Name = "ChartControlSakenin"
        Series1.Name = "Series1"
        Series1.View = PieSeriesView1
        Me.ChartControlSakenin.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControlSakenin.Size = New System.Drawing.Size(288, 172)
        Me.cmbAccounts.Location = New System.Drawing.Point(16, 338)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Size = New System.Drawing.Size(232, 24)
        Me.txtMojodi.Location = New System.Drawing.Point(16, 366)
        Me.txtMojodi.Name = "txtMojodi"
        Me.txtMojodi.Properties.ReadOnly = True
        Me.txtMojodi.Size = New System.Drawing.Size(232, 24)
        Me.btnViewAccountTransactions.Location = New System.Drawing.Point(16, 394)
        Me.btnViewAccountTransactions.Name = "btnViewAccountTransactions"
        Me.btnViewAccountTransactions.Size = New System.Drawing.Size(288, 30)
        Me.btnViewAccountTransactions.Text = "تراکنش های حساب"
        Me.GroupSelector1.Location = New System.Drawing.Point(16, 338)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.Size = New System.Drawing.Size(288, 28)
        Me.txtAmalkard.Location = New System.Drawing.Point(16, 370)
        Me.txtAmalkard.Name = "txtAmalkard"
        Me.txtAmalkard.Properties.ReadOnly = True
        Me.txtAmalkard.Size = New System.Drawing.Size(232, 24)
        Me.cmbDuesType.EditValue = CType(0, Byte)
        Me.cmbDuesType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 1", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 2", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 3", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 4", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 7", CType(7, Byte), -1)})
        Me.cmbDuesType.Location = New System.Drawing.Point(16, 458)
        Me.cmbDuesType.Name = "cmbDuesType"
        Me.cmbDuesType.Size = New System.Drawing.Size(232, 24)
        Me.txtNotPaidDues.Location = New System.Drawing.Point(16, 486)
        Me.txtNotPaidDues.Name = "txtNotPaidDues"
        Me.txtNotPaidDues.Properties.ReadOnly = True
        Me.txtNotPaidDues.Size = New System.Drawing.Size(232, 24)
        Me.btnViewNotPaidDues.Location = New System.Drawing.Point(16, 514)
        Me.btnViewNotPaidDues.Name = "btnViewNotPaidDues"
        Me.btnViewNotPaidDues.Size = New System.Drawing.Size(288, 30)
        Me.btnViewNotPaidDues.Text = "مشاهده بدهی ها"
        Me.WidgetMonthlyCharges1.Location = New System.Drawing.Point(326, 34)
        Me.WidgetMonthlyCharges1.Name = "WidgetMonthlyCharges1"
        Me.WidgetMonthlyCharges1.Size = New System.Drawing.Size(408, 242)
        Me.WidgetDakhlKharj1.Location = New System.Drawing.Point(326, 306)
        Me.WidgetDakhlKharj1.Name = "WidgetDakhlKharj1"
        Me.WidgetDakhlKharj1.Size = New System.Drawing.Size(408, 242)
        Me.WidgetCostsAsPieChart1.Location = New System.Drawing.Point(756, 34)
        Me.WidgetCostsAsPieChart1.Name = "WidgetCostsAsPieChart1"
        Me.WidgetCostsAsPieChart1.Size = New System.Drawing.Size(408, 242)
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 12)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.Size = New System.Drawing.Size(228, 28)
        Me.tsWithHistory.Location = New System.Drawing.Point(12, 44)
        Me.tsWithHistory.Name = "tsWithHistory"
        Me.tsWithHistory.Properties.OffText = "بدون سابقه"
        Me.tsWithHistory.Properties.OnText = "با سابقه"
        Me.tsWithHistory.Size = New System.Drawing.Size(228, 24)
        Me.cmbPersonUnits.Location = New System.Drawing.Point(12, 72)
        Me.cmbPersonUnits.Name = "cmbPersonUnits"
        Me.cmbPersonUnits.Size = New System.Drawing.Size(176, 24)
        Me.lblPersonPhones.Location = New System.Drawing.Point(12, 100)
        Me.lblPersonPhones.Name = "lblPersonPhones"
        Me.lblPersonPhones.Properties.ReadOnly = True
        Me.lblPersonPhones.Size = New System.Drawing.Size(176, 24)
        Me.lblPersonDuesAmount.Location = New System.Drawing.Point(12, 128)
        Me.lblPersonDuesAmount.Name = "lblPersonDuesAmount"
        Me.lblPersonDuesAmount.Properties.ReadOnly = True
        Me.lblPersonDuesAmount.Size = New System.Drawing.Size(176, 24)
        Me.lblPersonCredit.Location = New System.Drawing.Point(12, 156)
        Me.lblPersonCredit.Name = "lblPersonCredit"
        Me.lblPersonCredit.Properties.ReadOnly = True
        Me.lblPersonCredit.Size = New System.Drawing.Size(176, 24)
        Me.lblPersonLockCredit.Location = New System.Drawing.Point(12, 184)
        Me.lblPersonLockCredit.Name = "lblPersonLockCredit"
        Me.lblPersonLockCredit.Properties.ReadOnly = True
        Me.lblPersonLockCredit.Size = New System.Drawing.Size(228, 24)
        Me.btnQuickSideBar.Enabled = False
        Me.btnQuickSideBar.Location = New System.Drawing.Point(12, 212)
        Me.btnQuickSideBar.Name = "btnQuickSideBar"
        Me.btnQuickSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnQuickSideBar.Text = "دریافت وجه"
        Me.btnPersonDuesSideBar.Enabled = False
        Me.btnPersonDuesSideBar.Location = New System.Drawing.Point(12, 242)
        Me.btnPersonDuesSideBar.Name = "btnPersonDuesSideBar"
        Me.btnPersonDuesSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnPersonDuesSideBar.Text = "بدهی ها"
        Me.btnMaliShakhsSideBar.Enabled = False
        Me.btnMaliShakhsSideBar.Location = New System.Drawing.Point(12, 272)
        Me.btnMaliShakhsSideBar.Name = "btnMaliShakhsSideBar"
        Me.btnMaliShakhsSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnMaliShakhsSideBar.Text = "گزارش مالی"
        Me.btnSavabeghSideBar.Enabled = False
        Me.btnSavabeghSideBar.Location = New System.Drawing.Point(12, 302)
        Me.btnSavabeghSideBar.Name = "btnSavabeghSideBar"
        Me.btnSavabeghSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnSavabeghSideBar.Text = "سوابق دریافت"
        Me.btnSodourGhabzShakhs.Enabled = False
        Me.btnSodourGhabzShakhs.Location = New System.Drawing.Point(12, 332)
        Me.btnSodourGhabzShakhs.Name = "btnSodourGhabzShakhs"
        Me.btnSodourGhabzShakhs.Size = New System.Drawing.Size(228, 26)
        Me.btnSodourGhabzShakhs.Text = "صدور قبض شخص"
        Me.btnSodourGhabzVahed.Enabled = False
        Me.btnSodourGhabzVahed.Location = New System.Drawing.Point(12, 362)
        Me.btnSodourGhabzVahed.Name = "btnSodourGhabzVahed"
        Me.btnSodourGhabzVahed.Size = New System.Drawing.Size(228, 26)
        Me.btnSodourGhabzVahed.Text = "صدور قبض مستقل"
        Me.btnBargeTasvieh.Enabled = False
        Me.btnBargeTasvieh.Location = New System.Drawing.Point(12, 392)
        Me.btnBargeTasvieh.Name = "btnBargeTasvieh"
        Me.btnBargeTasvieh.Size = New System.Drawing.Size(228, 26)
        Me.btnBargeTasvieh.Text = "برگه تسویه حساب"
        Me.btnPaymentReturn.Enabled = False
        Me.btnPaymentReturn.Location = New System.Drawing.Point(12, 422)
        Me.btnPaymentReturn.Name = "btnPaymentReturn"
        Me.btnPaymentReturn.Size = New System.Drawing.Size(228, 26)
        Me.btnPaymentReturn.Text = "برگشت وجه"
        Me.btnTransferCredit.Location = New System.Drawing.Point(12, 452)
        Me.btnTransferCredit.Name = "btnTransferCredit"
        Me.btnTransferCredit.Size = New System.Drawing.Size(228, 26)
        Me.btnTransferCredit.Text = "انتقال اعتبار"
        Me.btnEkhtarieh.Enabled = False
        Me.btnEkhtarieh.Location = New System.Drawing.Point(12, 482)
        Me.btnEkhtarieh.Name = "btnEkhtarieh"
        Me.btnEkhtarieh.Size = New System.Drawing.Size(228, 26)
        Me.btnEkhtarieh.Text = "اخطاریه"
        Me.btnPersonAssets.Location = New System.Drawing.Point(12, 512)
        Me.btnPersonAssets.Name = "btnPersonAssets"
        Me.btnPersonAssets.Size = New System.Drawing.Size(228, 26)
        Me.btnPersonAssets.Text = "دارایی ها"
        Me.MemoEditSMSText.Enabled = False
        Me.MemoEditSMSText.Location = New System.Drawing.Point(12, 542)
        Me.MemoEditSMSText.Name = "MemoEditSMSText"
        Me.MemoEditSMSText.Size = New System.Drawing.Size(228, 56)
        Me.btnSendOneSMS.Enabled = False
        Me.btnSendOneSMS.Location = New System.Drawing.Point(12, 602)
        Me.btnSendOneSMS.Name = "btnSendOneSMS"
        Me.btnSendOneSMS.Size = New System.Drawing.Size(228, 26)
        Me.btnSendOneSMS.Text = "ارسال پیامک"
        Me.UnitSelector1.Location = New System.Drawing.Point(12, 12)
        Me.UnitSelector1.Name = "UnitSelector1"
        Me.UnitSelector1.Size = New System.Drawing.Size(228, 28)
        Me.lblUnitsOwnerName.Location = New System.Drawing.Point(12, 44)
        Me.lblUnitsOwnerName.Name = "lblUnitsOwnerName"
        Me.lblUnitsOwnerName.Properties.ReadOnly = True
        Me.lblUnitsOwnerName.Size = New System.Drawing.Size(176, 24)
        Me.lblUnitsTenantName.Location = New System.Drawing.Point(12, 72)
        Me.lblUnitsTenantName.Name = "lblUnitsTenantName"
        Me.lblUnitsTenantName.Properties.ReadOnly = True
        Me.lblUnitsTenantName.Size = New System.Drawing.Size(176, 24)
        Me.lblUnitsDuesAmount.Location = New System.Drawing.Point(12, 100)
        Me.lblUnitsDuesAmount.Name = "lblUnitsDuesAmount"
        Me.lblUnitsDuesAmount.Properties.ReadOnly = True
        Me.lblUnitsDuesAmount.Size = New System.Drawing.Size(176, 24)
        Me.lblUnitsPhones.Location = New System.Drawing.Point(12, 128)
        Me.lblUnitsPhones.Name = "lblUnitsPhones"
        Me.lblUnitsPhones.Properties.ReadOnly = True
        Me.lblUnitsPhones.Size = New System.Drawing.Size(176, 24)
        Me.btnUnitDuesSideBar.Enabled = False
        Me.btnUnitDuesSideBar.Location = New System.Drawing.Point(12, 156)
        Me.btnUnitDuesSideBar.Name = "btnUnitDuesSideBar"
        Me.btnUnitDuesSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnUnitDuesSideBar.Text = "وضعیت مالی واحد"
        Me.btnDuesOfUnitSideBar.Enabled = False
        Me.btnDuesOfUnitSideBar.Location = New System.Drawing.Point(12, 186)
        Me.btnDuesOfUnitSideBar.Name = "btnDuesOfUnitSideBar"
        Me.btnDuesOfUnitSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnDuesOfUnitSideBar.Text = "بدهی های واحد"
        Me.btnSodourGhabzVahedSideBar2.Enabled = False
        Me.btnSodourGhabzVahedSideBar2.Location = New System.Drawing.Point(12, 216)
        Me.btnSodourGhabzVahedSideBar2.Name = "btnSodourGhabzVahedSideBar2"
        Me.btnSodourGhabzVahedSideBar2.Size = New System.Drawing.Size(228, 26)
        Me.btnSodourGhabzVahedSideBar2.Text = "صدور قبض واحد"
        Me.btnUnitChangeOwnerSideBar.Enabled = False
        Me.btnUnitChangeOwnerSideBar.Location = New System.Drawing.Point(12, 246)
        Me.btnUnitChangeOwnerSideBar.Name = "btnUnitChangeOwnerSideBar"
        Me.btnUnitChangeOwnerSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnUnitChangeOwnerSideBar.Text = "تغییر مالک"
        Me.btnUnitChangeTenantSideBar.Enabled = False
        Me.btnUnitChangeTenantSideBar.Location = New System.Drawing.Point(12, 276)
        Me.btnUnitChangeTenantSideBar.Name = "btnUnitChangeTenantSideBar"
        Me.btnUnitChangeTenantSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnUnitChangeTenantSideBar.Text = "تغییر مستاجر"
        Me.btnUnitResidenceChangeSideBar.Enabled = False
        Me.btnUnitResidenceChangeSideBar.Location = New System.Drawing.Point(12, 306)
        Me.btnUnitResidenceChangeSideBar.Name = "btnUnitResidenceChangeSideBar"
        Me.btnUnitResidenceChangeSideBar.Size = New System.Drawing.Size(228, 26)
        Me.btnUnitResidenceChangeSideBar.Text = "تغییر سکونت"
        Me.btnUnitChangeInfo.Enabled = False
        Me.btnUnitChangeInfo.Location = New System.Drawing.Point(12, 336)
        Me.btnUnitChangeInfo.Name = "btnUnitChangeInfo"
        Me.btnUnitChangeInfo.Size = New System.Drawing.Size(228, 26)
        Me.btnUnitChangeInfo.Text = "پرونده واحد"
        Me.btnEkhtariehForUnit.Enabled = False
        Me.btnEkhtariehForUnit.Location = New System.Drawing.Point(12, 366)
        Me.btnEkhtariehForUnit.Name = "btnEkhtariehForUnit"
        Me.btnEkhtariehForUnit.Size = New System.Drawing.Size(228, 26)
        Me.btnEkhtariehForUnit.Text = "اخطاریه مالک"
        Me.grdPersonsAssets.Location = New System.Drawing.Point(16, 34)
        Me.grdPersonsAssets.Name = "grdPersonsAssets"
        Me.grdPersonsAssets.MainView = Me.TileViewPersonsAssets
        Me.grdPersonsAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileViewPersonsAssets})
        Me.grdPersonsAssets.Size = New System.Drawing.Size(220, 370)
        Me.btnAddDues.Location = New System.Drawing.Point(12, 32)
        Me.btnAddDues.Name = "btnAddDues"
        Me.btnAddDues.Size = New System.Drawing.Size(206, 26)
        Me.btnAddDues.Text = "صدور عوارض"
        Me.btnAddMonthlyCharge.Location = New System.Drawing.Point(12, 62)
        Me.btnAddMonthlyCharge.Name = "btnAddMonthlyCharge"
        Me.btnAddMonthlyCharge.Size = New System.Drawing.Size(206, 26)
        Me.btnAddMonthlyCharge.Text = "محاسبه شارژ ماهیانه"
        Me.btnAddDuesFromExcel.Location = New System.Drawing.Point(12, 92)
        Me.btnAddDuesFromExcel.Name = "btnAddDuesFromExcel"
        Me.btnAddDuesFromExcel.Size = New System.Drawing.Size(206, 26)
        Me.btnAddDuesFromExcel.Text = "عوارض از اکسل"
        Me.btnCalcAndInsertPenalty.Location = New System.Drawing.Point(12, 122)
        Me.btnCalcAndInsertPenalty.Name = "btnCalcAndInsertPenalty"
        Me.btnCalcAndInsertPenalty.Size = New System.Drawing.Size(206, 26)
        Me.btnCalcAndInsertPenalty.Text = "محاسبه جریمه"
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciCurrentUser, Me.EmptySpaceItemSpaceUnderCurrentUser, Me.lcgUnits, Me.lcgMojodiAmalkard, Me.lcgBedehi, Me.lcgChargeChart, Me.lcgDakhlKharjChart, Me.lcgExpChart, Me.EmptySpaceItemPictureAsMain})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1160, 544)
        Me.LayoutControlGroup1.TextVisible = False
        Me.lciCurrentUser.Control = Me.txtUsername
        Me.lciCurrentUser.Location = New System.Drawing.Point(0, 0)
        Me.lciCurrentUser.Size = New System.Drawing.Size(300, 28)
        Me.lciCurrentUser.Text = "کاربر جاری"
        Me.lciCurrentUser.TextSize = New System.Drawing.Size(70, 13)
        Me.EmptySpaceItemSpaceUnderCurrentUser.Location = New System.Drawing.Point(0, 28)
        Me.EmptySpaceItemSpaceUnderCurrentUser.Size = New System.Drawing.Size(300, 10)
        Me.EmptySpaceItemSpaceUnderCurrentUser.TextVisible = False
        Me.lcgUnits.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.lciSakeninChart})
        Me.lcgUnits.Location = New System.Drawing.Point(0, 38)
        Me.lcgUnits.Size = New System.Drawing.Size(300, 262)
        Me.lcgUnits.Text = "واحدها"
        Me.LayoutControlItem12.Control = Me.lblUnitCount
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(292, 20)
        Me.LayoutControlItem12.Text = "تعداد واحدها"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem14.Control = Me.lblAllMetrazh
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(292, 20)
        Me.LayoutControlItem14.Text = "متراژ کل"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem15.Control = Me.lblAllPersonCount
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem15.Size = New System.Drawing.Size(292, 20)
        Me.LayoutControlItem15.Text = "تعداد اشخاص"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(80, 13)
        Me.lciSakeninChart.Control = Me.ChartControlSakenin
        Me.lciSakeninChart.Location = New System.Drawing.Point(0, 60)
        Me.lciSakeninChart.Size = New System.Drawing.Size(292, 176)
        Me.lciSakeninChart.TextVisible = False
        Me.lcgMojodiAmalkard.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("بستن", Nothing, False, False, "")})
        Me.lcgMojodiAmalkard.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgMojodi, Me.lcgAmalkardGroup})
        Me.lcgMojodiAmalkard.Location = New System.Drawing.Point(0, 300)
        Me.lcgMojodiAmalkard.Size = New System.Drawing.Size(300, 124)
        Me.lcgMojodi.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAccount, Me.LayoutControlItem1, Me.lciViewAccountTransactions})
        Me.lcgMojodi.Location = New System.Drawing.Point(0, 0)
        Me.lcgMojodi.Size = New System.Drawing.Size(292, 94)
        Me.lcgMojodi.Text = "موجودی"
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciAccount.Size = New System.Drawing.Size(292, 28)
        Me.lciAccount.Text = "حساب"
        Me.lciAccount.TextSize = New System.Drawing.Size(54, 13)
        Me.LayoutControlItem1.Control = Me.txtMojodi
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem1.Text = "موجودی"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(54, 13)
        Me.lciViewAccountTransactions.Control = Me.btnViewAccountTransactions
        Me.lciViewAccountTransactions.Location = New System.Drawing.Point(0, 56)
        Me.lciViewAccountTransactions.Size = New System.Drawing.Size(292, 34)
        Me.lciViewAccountTransactions.TextVisible = False
        Me.lcgAmalkardGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem6})
        Me.lcgAmalkardGroup.Location = New System.Drawing.Point(0, 0)
        Me.lcgAmalkardGroup.Size = New System.Drawing.Size(292, 94)
        Me.lcgAmalkardGroup.Text = "عملکرد"
        Me.LayoutControlItem2.Control = Me.GroupSelector1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(292, 32)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem6.Control = Me.txtAmalkard
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem6.Text = "عملکرد"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(54, 13)
        Me.lcgBedehi.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.lciNotPaidDues, Me.lciViewNotPaidDues})
        Me.lcgBedehi.Location = New System.Drawing.Point(0, 424)
        Me.lcgBedehi.Size = New System.Drawing.Size(300, 116)
        Me.lcgBedehi.Text = "بدهی های پرداخت نشده"
        Me.LayoutControlItem11.Control = Me.cmbDuesType
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem11.Text = "نوع"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(54, 13)
        Me.lciNotPaidDues.Control = Me.txtNotPaidDues
        Me.lciNotPaidDues.Location = New System.Drawing.Point(0, 28)
        Me.lciNotPaidDues.Size = New System.Drawing.Size(292, 28)
        Me.lciNotPaidDues.Text = "مبلغ"
        Me.lciNotPaidDues.TextSize = New System.Drawing.Size(54, 13)
        Me.lciViewNotPaidDues.Control = Me.btnViewNotPaidDues
        Me.lciViewNotPaidDues.Location = New System.Drawing.Point(0, 56)
        Me.lciViewNotPaidDues.Size = New System.Drawing.Size(292, 34)
        Me.lciViewNotPaidDues.TextVisible = False
        Me.lcgChargeChart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17})
        Me.lcgChargeChart.Location = New System.Drawing.Point(310, 0)
        Me.lcgChargeChart.Size = New System.Drawing.Size(420, 272)
        Me.lcgChargeChart.Text = "شارژ و عوارض"
        Me.LayoutControlItem17.Control = Me.WidgetMonthlyCharges1
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(412, 246)
        Me.LayoutControlItem17.TextVisible = False
        Me.lcgDakhlKharjChart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10})
        Me.lcgDakhlKharjChart.Location = New System.Drawing.Point(310, 272)
        Me.lcgDakhlKharjChart.Size = New System.Drawing.Size(420, 272)
        Me.lcgDakhlKharjChart.Text = "درآمد و هزینه"
        Me.LayoutControlItem10.Control = Me.WidgetDakhlKharj1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(412, 246)
        Me.LayoutControlItem10.TextVisible = False
        Me.lcgExpChart.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7})
        Me.lcgExpChart.Location = New System.Drawing.Point(740, 0)
        Me.lcgExpChart.Size = New System.Drawing.Size(420, 272)
        Me.lcgExpChart.Text = "هزینه ها"
        Me.LayoutControlItem7.Control = Me.WidgetCostsAsPieChart1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(412, 246)
        Me.LayoutControlItem7.TextVisible = False
        Me.EmptySpaceItemPictureAsMain.Location = New System.Drawing.Point(740, 272)
        Me.EmptySpaceItemPictureAsMain.Size = New System.Drawing.Size(420, 272)
        Me.EmptySpaceItemPictureAsMain.TextVisible = False
        Me.LayoutControlGroup12.GroupBordersVisible = False
        Me.LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem18, Me.lciSideBarPersonUnits, Me.lciPersonPhones, Me.LayoutControlItem13, Me.LayoutControlItem16, Me.lciPersonLockCredit, Me.lciQuickSideBar, Me.lciPersonDuesSideBar, Me.lciMaliShakhsSideBar, Me.lciSavabeghSideBar, Me.lciSodourGhabzShakhs, Me.lciSodourGhabzVahed, Me.lciBargeTasvieh, Me.lciPaymentReturn, Me.LayoutControlItem20, Me.lciEkhtarieh, Me.lciPersonAssets, Me.lciSMSText, Me.lciSendOneSMS, Me.EmptySpaceItem5})
        Me.LayoutControlGroup12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup12.Size = New System.Drawing.Size(232, 650)
        Me.LayoutControlGroup12.TextVisible = False
        Me.LayoutControlItem8.Control = Me.PersonSelector1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(232, 32)
        Me.LayoutControlItem8.TextVisible = False
        Me.LayoutControlItem18.Control = Me.tsWithHistory
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem18.TextVisible = False
        Me.lciSideBarPersonUnits.Control = Me.cmbPersonUnits
        Me.lciSideBarPersonUnits.Location = New System.Drawing.Point(0, 60)
        Me.lciSideBarPersonUnits.Size = New System.Drawing.Size(232, 28)
        Me.lciSideBarPersonUnits.Text = "واحد"
        Me.lciSideBarPersonUnits.TextSize = New System.Drawing.Size(50, 13)
        Me.lciSideBarPersonUnits.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lciPersonPhones.Control = Me.lblPersonPhones
        Me.lciPersonPhones.Location = New System.Drawing.Point(0, 88)
        Me.lciPersonPhones.Size = New System.Drawing.Size(232, 28)
        Me.lciPersonPhones.Text = "تلفن"
        Me.lciPersonPhones.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem13.Control = Me.lblPersonDuesAmount
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 116)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem13.Text = "بدهی"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem16.Control = Me.lblPersonCredit
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem16.Text = "اعتبار"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(50, 13)
        Me.lciPersonLockCredit.Control = Me.lblPersonLockCredit
        Me.lciPersonLockCredit.Location = New System.Drawing.Point(0, 172)
        Me.lciPersonLockCredit.Size = New System.Drawing.Size(232, 28)
        Me.lciPersonLockCredit.TextVisible = False
        Me.lciPersonLockCredit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lciQuickSideBar.Control = Me.btnQuickSideBar
        Me.lciQuickSideBar.Location = New System.Drawing.Point(0, 200)
        Me.lciQuickSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciQuickSideBar.TextVisible = False
        Me.lciPersonDuesSideBar.Control = Me.btnPersonDuesSideBar
        Me.lciPersonDuesSideBar.Location = New System.Drawing.Point(0, 230)
        Me.lciPersonDuesSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciPersonDuesSideBar.TextVisible = False
        Me.lciMaliShakhsSideBar.Control = Me.btnMaliShakhsSideBar
        Me.lciMaliShakhsSideBar.Location = New System.Drawing.Point(0, 260)
        Me.lciMaliShakhsSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciMaliShakhsSideBar.TextVisible = False
        Me.lciSavabeghSideBar.Control = Me.btnSavabeghSideBar
        Me.lciSavabeghSideBar.Location = New System.Drawing.Point(0, 290)
        Me.lciSavabeghSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciSavabeghSideBar.TextVisible = False
        Me.lciSodourGhabzShakhs.Control = Me.btnSodourGhabzShakhs
        Me.lciSodourGhabzShakhs.Location = New System.Drawing.Point(0, 320)
        Me.lciSodourGhabzShakhs.Size = New System.Drawing.Size(232, 30)
        Me.lciSodourGhabzShakhs.TextVisible = False
        Me.lciSodourGhabzVahed.Control = Me.btnSodourGhabzVahed
        Me.lciSodourGhabzVahed.Location = New System.Drawing.Point(0, 350)
        Me.lciSodourGhabzVahed.Size = New System.Drawing.Size(232, 30)
        Me.lciSodourGhabzVahed.TextVisible = False
        Me.lciBargeTasvieh.Control = Me.btnBargeTasvieh
        Me.lciBargeTasvieh.Location = New System.Drawing.Point(0, 380)
        Me.lciBargeTasvieh.Size = New System.Drawing.Size(232, 30)
        Me.lciBargeTasvieh.TextVisible = False
        Me.lciPaymentReturn.Control = Me.btnPaymentReturn
        Me.lciPaymentReturn.Location = New System.Drawing.Point(0, 410)
        Me.lciPaymentReturn.Size = New System.Drawing.Size(232, 30)
        Me.lciPaymentReturn.TextVisible = False
        Me.LayoutControlItem20.Control = Me.btnTransferCredit
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 440)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(232, 30)
        Me.LayoutControlItem20.TextVisible = False
        Me.lciEkhtarieh.Control = Me.btnEkhtarieh
        Me.lciEkhtarieh.Location = New System.Drawing.Point(0, 470)
        Me.lciEkhtarieh.Size = New System.Drawing.Size(232, 30)
        Me.lciEkhtarieh.TextVisible = False
        Me.lciPersonAssets.Control = Me.btnPersonAssets
        Me.lciPersonAssets.Location = New System.Drawing.Point(0, 500)
        Me.lciPersonAssets.Size = New System.Drawing.Size(232, 30)
        Me.lciPersonAssets.TextVisible = False
        Me.lciSMSText.Control = Me.MemoEditSMSText
        Me.lciSMSText.Location = New System.Drawing.Point(0, 530)
        Me.lciSMSText.Size = New System.Drawing.Size(232, 60)
        Me.lciSMSText.TextVisible = False
        Me.lciSendOneSMS.Control = Me.btnSendOneSMS
        Me.lciSendOneSMS.Location = New System.Drawing.Point(0, 590)
        Me.lciSendOneSMS.Size = New System.Drawing.Size(232, 30)
        Me.lciSendOneSMS.TextVisible = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 620)
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(232, 10)
        Me.EmptySpaceItem5.TextVisible = False
        Me.LayoutControlGroup13.GroupBordersVisible = False
        Me.LayoutControlGroup13.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem5, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.lciUnitsPhones, Me.lciUnitDuesSideBar, Me.lciDuesOfUnitSideBar, Me.lciSodourGhabzVahed2, Me.lciUnitChangeOwnerSideBar, Me.lciUnitChangeTenantSideBar, Me.lciUnitResidenceChangeSideBar, Me.lciUnitChangeInfo, Me.lciEkhtariehForUnit, Me.EmptySpaceItem6})
        Me.LayoutControlGroup13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup13.Size = New System.Drawing.Size(232, 400)
        Me.LayoutControlGroup13.TextVisible = False
        Me.LayoutControlItem24.Control = Me.UnitSelector1
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(232, 32)
        Me.LayoutControlItem24.TextVisible = False
        Me.LayoutControlItem5.Control = Me.lblUnitsOwnerName
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem5.Text = "مالک"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem25.Control = Me.lblUnitsTenantName
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem25.Text = "ساکن"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem26.Control = Me.lblUnitsDuesAmount
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 88)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem26.Text = "بدهی"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(50, 13)
        Me.lciUnitsPhones.Control = Me.lblUnitsPhones
        Me.lciUnitsPhones.Location = New System.Drawing.Point(0, 116)
        Me.lciUnitsPhones.Size = New System.Drawing.Size(232, 28)
        Me.lciUnitsPhones.Text = "تلفن"
        Me.lciUnitsPhones.TextSize = New System.Drawing.Size(50, 13)
        Me.lciUnitDuesSideBar.Control = Me.btnUnitDuesSideBar
        Me.lciUnitDuesSideBar.Location = New System.Drawing.Point(0, 144)
        Me.lciUnitDuesSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciUnitDuesSideBar.TextVisible = False
        Me.lciDuesOfUnitSideBar.Control = Me.btnDuesOfUnitSideBar
        Me.lciDuesOfUnitSideBar.Location = New System.Drawing.Point(0, 174)
        Me.lciDuesOfUnitSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciDuesOfUnitSideBar.TextVisible = False
        Me.lciSodourGhabzVahed2.Control = Me.btnSodourGhabzVahedSideBar2
        Me.lciSodourGhabzVahed2.Location = New System.Drawing.Point(0, 204)
        Me.lciSodourGhabzVahed2.Size = New System.Drawing.Size(232, 30)
        Me.lciSodourGhabzVahed2.TextVisible = False
        Me.lciUnitChangeOwnerSideBar.Control = Me.btnUnitChangeOwnerSideBar
        Me.lciUnitChangeOwnerSideBar.Location = New System.Drawing.Point(0, 234)
        Me.lciUnitChangeOwnerSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciUnitChangeOwnerSideBar.TextVisible = False
        Me.lciUnitChangeTenantSideBar.Control = Me.btnUnitChangeTenantSideBar
        Me.lciUnitChangeTenantSideBar.Location = New System.Drawing.Point(0, 264)
        Me.lciUnitChangeTenantSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciUnitChangeTenantSideBar.TextVisible = False
        Me.lciUnitResidenceChangeSideBar.Control = Me.btnUnitResidenceChangeSideBar
        Me.lciUnitResidenceChangeSideBar.Location = New System.Drawing.Point(0, 294)
        Me.lciUnitResidenceChangeSideBar.Size = New System.Drawing.Size(232, 30)
        Me.lciUnitResidenceChangeSideBar.TextVisible = False
        Me.lciUnitChangeInfo.Control = Me.btnUnitChangeInfo
        Me.lciUnitChangeInfo.Location = New System.Drawing.Point(0, 324)
        Me.lciUnitChangeInfo.Size = New System.Drawing.Size(232, 30)
        Me.lciUnitChangeInfo.TextVisible = False
        Me.lciEkhtariehForUnit.Control = Me.btnEkhtariehForUnit
        Me.lciEkhtariehForUnit.Location = New System.Drawing.Point(0, 354)
        Me.lciEkhtariehForUnit.Size = New System.Drawing.Size(232, 30)
        Me.lciEkhtariehForUnit.TextVisible = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 384)
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(232, 10)
        Me.EmptySpaceItem6.TextVisible = False
        Me.LayoutControlGroup14.GroupBordersVisible = False
        Me.LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgPersonsAssets})
        Me.LayoutControlGroup14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup14.Size = New System.Drawing.Size(232, 410)
        Me.LayoutControlGroup14.TextVisible = False
        Me.lcgPersonsAssets.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("بازخوانی", Nothing, False, False, "")})
        Me.lcgPersonsAssets.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9})
        Me.lcgPersonsAssets.Location = New System.Drawing.Point(0, 0)
        Me.lcgPersonsAssets.Size = New System.Drawing.Size(232, 400)
        Me.lcgPersonsAssets.Text = "دارایی اشخاص"
        Me.LayoutControlItem9.Control = Me.grdPersonsAssets
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(224, 374)
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem19, Me.LayoutControlItem21})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(210, 140)
        Me.LayoutControlGroup9.TextVisible = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(210, 20)
        Me.SimpleLabelItem1.Text = "صدور عوارض و شارژ"
        Me.LayoutControlItem3.Control = Me.btnAddDues
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(210, 30)
        Me.LayoutControlItem3.TextVisible = False
        Me.LayoutControlItem4.Control = Me.btnAddMonthlyCharge
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(210, 30)
        Me.LayoutControlItem4.TextVisible = False
        Me.LayoutControlItem19.Control = Me.btnAddDuesFromExcel
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(210, 30)
        Me.LayoutControlItem19.TextVisible = False
        Me.LayoutControlItem21.Control = Me.btnCalcAndInsertPenalty
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 110)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(210, 30)
        Me.LayoutControlItem21.TextVisible = False
        Me.TileViewPersonsAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumnAssetTypeID, Me.TileViewColumnAssetNumber, Me.TileViewColumnAssetComment, Me.TileViewColumnAssetID, Me.TileViewColumnAssetPersonUnitID, Me.TileViewColumnGroupId, Me.TileViewColumnUnitId, Me.TileViewColumnName, Me.TileViewColumnPersonId})
        Me.TileViewPersonsAssets.GridControl = Me.grdPersonsAssets
        Me.TileViewPersonsAssets.Name = "TileViewPersonsAssets"
        Me.TileViewColumnAssetTypeID.FieldName = "AssetTypeId"
        Me.TileViewColumnAssetTypeID.Visible = False
        Me.TileViewColumnAssetNumber.FieldName = "Number"
        Me.TileViewColumnAssetNumber.Visible = True
        Me.TileViewColumnAssetComment.FieldName = "Comment"
        Me.TileViewColumnAssetComment.Visible = True
        Me.TileViewColumnAssetID.FieldName = "Id"
        Me.TileViewColumnAssetID.Visible = False
        Me.TileViewColumnAssetPersonUnitID.FieldName = "PersonUnitID"
        Me.TileViewColumnAssetPersonUnitID.Visible = False
        Me.TileViewColumnGroupId.FieldName = "GroupId"
        Me.TileViewColumnGroupId.Visible = False
        Me.TileViewColumnUnitId.FieldName = "UnitId"
        Me.TileViewColumnUnitId.Visible = False
        Me.TileViewColumnName.FieldName = "Name"
        Me.TileViewColumnName.Visible = True
        Me.TileViewColumnPersonId.FieldName = "PersonId"
        Me.TileViewColumnPersonId.Visible = False
        Me.grdNotifications.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdNotifications.MainView = Me.GridViewNotifications
        Me.grdNotifications.Name = "grdNotifications"
        Me.grdNotifications.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grdNotifications.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewNotifications})
        Me.GridViewNotifications.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNotificationDate, Me.colNotificationText})
        Me.GridViewNotifications.GridControl = Me.grdNotifications
        Me.GridViewNotifications.Name = "GridViewNotifications"
        Me.GridViewNotifications.OptionsBehavior.ReadOnly = True
        Me.colNotificationDate.Caption = "تاریخ"
        Me.colNotificationDate.FieldName = "DateTime"
        Me.colNotificationDate.Visible = True
        Me.colNotificationDate.VisibleIndex = 0
        Me.colNotificationDate.Width = 130
        Me.colNotificationText.Caption = "متن"
        Me.colNotificationText.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colNotificationText.FieldName = "Txt"
        Me.colNotificationText.Visible = True
        Me.colNotificationText.VisibleIndex = 1
        Me.colNotificationText.Width = 900
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        Me.TimerLoad1.Interval = 200
        Me.TimerLoad2.Interval = 200
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.DockPanelNotifications)
        Me.Controls.Add(Me.DockPanelQuickSearch)
        Me.Controls.Add(Me.DockPanelQuickAccessToUnit)
        Me.Controls.Add(Me.DockPanelQuickAccessToPerson)
        Me.Controls.Add(Me.QucikAccessPanel)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.RibbonControl1)
        Me.KeyPreview = True
        Me.Name = "coreMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "Zenrerix"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControlSakenin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPersonsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
