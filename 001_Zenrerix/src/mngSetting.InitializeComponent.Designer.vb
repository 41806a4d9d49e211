Partial Public Class mngSetting
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngSetting))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtComplexCashier = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PersianDatePickerStartDate = New PersianDatePicker.PersianDatePicker()
        Me.txtComplexName = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPageMain = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl()
        Me.rdgrpRemainigCalcMethod = New DevExpress.XtraEditors.RadioGroup()
        Me.tsShowContactDetailsInMainWindow = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowKalamBozorgan = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowMonthCalendar = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowChartAndDataInMainWindow = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsAlwaysShowMainDockPanels = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tsSendDocuments = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbCloudServer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tsBackupInCloud = New DevExpress.XtraEditors.ToggleSwitch()
        Me.spnedtAutoBackupfilecount = New DevExpress.XtraEditors.SpinEdit()
        Me.tsUseUnlimitBackup = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnedtAutoBackupPath = New DevExpress.XtraEditors.ButtonEdit()
        Me.tsAutoBackup = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgBackupAddress = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNumberOfFiles = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgBackupInCloud = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciBackupInCloudToggle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPageWeb = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsConnectToHTTPS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsSyncOnlinePaymentConfirm = New DevExpress.XtraEditors.ToggleSwitch()
        Me.HyperLinkEditOnlinePaymentHelp = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cmbTargetAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.tsSyncWithWebManuallyConfirm = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsSyncWithWebPeriodically = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsSyncWithWebAutomatically = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtWebServiceUsername = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.XtraTabPagePOS = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl7 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnPOSBANCancelWait = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbPOSSpeed = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPOSReceiver = New DevExpress.XtraEditors.TextEdit()
        Me.txtPOSTerminal = New DevExpress.XtraEditors.TextEdit()
        Me.txtPOSSerial = New DevExpress.XtraEditors.TextEdit()
        Me.cmbPOSBANPort = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPOSCompany = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rdgrpPOSConnectionType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsPayOnlyWithPOS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnTestPOS = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbCOMPort = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciIranKish = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPOSBANCancelWait = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCOMPort = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPOSBANPort = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPOSSpeed = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem2 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsReminder4LowInventory = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4ContractsServicesDelay = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4ContractsExpiration = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4MandatoryContracts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4CalcMonthlyCharge = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4RecurringDues = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4RecurringCosts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsRememberReportsStartDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4IssuedCheques = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4IncomingCheques = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsReminder4FinishedRents = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsDownloadNewerVersion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tsActivateCallerID = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsCheckNewerVersion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowFilterRow = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciActivateCallerID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciActivateCallerIDNote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoDownload = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciReminder4IncomingCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4FinishedRents = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4IssuedCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4RecurringCosts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4RecurringDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4CalcMonthlyCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4MandatoryContracts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4ContractsExpiration = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4ContractsServicesDelay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciReminder4LowInventory = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TimerPOSResponse = New System.Windows.Forms.Timer(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtComplexCashier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComplexName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPageMain.SuspendLayout()
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl6.SuspendLayout()
        CType(Me.rdgrpRemainigCalcMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowContactDetailsInMainWindow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowKalamBozorgan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowMonthCalendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowChartAndDataInMainWindow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsAlwaysShowMainDockPanels.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.tsSendDocuments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCloudServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsBackupInCloud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtAutoBackupfilecount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsUseUnlimitBackup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnedtAutoBackupPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsAutoBackup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgBackupAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNumberOfFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgBackupInCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciBackupInCloudToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageWeb.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.tsConnectToHTTPS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSyncOnlinePaymentConfirm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEditOnlinePaymentHelp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSyncWithWebManuallyConfirm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSyncWithWebPeriodically.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSyncWithWebAutomatically.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebServiceUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPagePOS.SuspendLayout()
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl7.SuspendLayout()
        CType(Me.cmbPOSSpeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSReceiver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSTerminal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPOSBANPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPOSCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpPOSConnectionType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPayOnlyWithPOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCOMPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciIranKish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPOSBANCancelWait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCOMPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPOSBANPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPOSSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsReminder4LowInventory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4ContractsServicesDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4ContractsExpiration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4MandatoryContracts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4CalcMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4RecurringDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4RecurringCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsRememberReportsStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4IssuedCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4IncomingCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReminder4FinishedRents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsDownloadNewerVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsActivateCallerID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckNewerVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciActivateCallerID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciActivateCallerIDNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoDownload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4IncomingCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4FinishedRents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4IssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4RecurringCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4RecurringDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4CalcMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4MandatoryContracts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4ContractsExpiration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4ContractsServicesDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciReminder4LowInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtComplexCashier
        '
        Me.txtComplexCashier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComplexCashier.EditValue = ""
        Me.txtComplexCashier.Location = New System.Drawing.Point(24, 116)
        Me.txtComplexCashier.Name = "txtComplexCashier"
        Me.txtComplexCashier.Size = New System.Drawing.Size(494, 20)
        Me.txtComplexCashier.StyleController = Me.LayoutControl5
        Me.txtComplexCashier.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "اين فيلد را خالي نگذاريد"
        Me.DxValidationProvider1.SetValidationRule(Me.txtComplexCashier, ConditionValidationRule1)
        '
        'LayoutControl5
        '
        Me.LayoutControl5.AllowCustomization = False
        Me.LayoutControl5.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl5.Controls.Add(Me.txtComplexCashier)
        Me.LayoutControl5.Controls.Add(Me.PersianDatePickerStartDate)
        Me.LayoutControl5.Controls.Add(Me.txtComplexName)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl5.Root = Me.LayoutControlGroup5
        Me.LayoutControl5.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl5.TabIndex = 77
        Me.LayoutControl5.Text = "LayoutControl5"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(24, 140)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.NullText = "تعیین عکس لوگو شرکت"
        Me.PictureEdit1.Properties.OptionsMask.RectCornerRadius = 25
        Me.PictureEdit1.Properties.OptionsMask.Size = New System.Drawing.Size(233, 233)
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(494, 134)
        Me.PictureEdit1.StyleController = Me.LayoutControl5
        Me.PictureEdit1.TabIndex = 2
        Me.PictureEdit1.ToolTip = "برای ضبط و الحاق عکس روی این مورد دبل کلیک کنید"
        Me.PictureEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.PictureEdit1.ToolTipTitle = "لوگوی صندوق"
        '
        'PersianDatePickerStartDate
        '
        Me.PersianDatePickerStartDate.EnterMoveNextControl = False
        Me.PersianDatePickerStartDate.LoadEmpty = False
        Me.PersianDatePickerStartDate.Location = New System.Drawing.Point(339, 12)
        Me.PersianDatePickerStartDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerStartDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerStartDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerStartDate.Name = "PersianDatePickerStartDate"
        Me.PersianDatePickerStartDate.ReadOnly = False
        Me.PersianDatePickerStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerStartDate.Serial = "13"
        Me.PersianDatePickerStartDate.Size = New System.Drawing.Size(191, 30)
        Me.PersianDatePickerStartDate.TabIndex = 4
        '
        'txtComplexName
        '
        Me.txtComplexName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComplexName.EditValue = ""
        Me.txtComplexName.Location = New System.Drawing.Point(24, 92)
        Me.txtComplexName.Name = "txtComplexName"
        Me.txtComplexName.Properties.ReadOnly = True
        Me.txtComplexName.Size = New System.Drawing.Size(494, 20)
        Me.txtComplexName.StyleController = Me.LayoutControl5
        Me.txtComplexName.TabIndex = 0
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "اين فيلد را خالي نگذاريد"
        Me.DxValidationProvider1.SetValidationRule(Me.txtComplexName, ConditionValidationRule2)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup6, Me.EmptySpaceItem2, Me.LayoutControlItem16, Me.EmptySpaceItem7, Me.EmptySpaceItem8})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "Root"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(575, 228)
        Me.LayoutControlGroup6.Text = "اطلاعات صندوق"
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem17.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem17.Control = Me.txtComplexName
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(551, 24)
        Me.LayoutControlItem17.Text = "نام صندوق"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(50, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem18.Control = Me.txtComplexCashier
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(551, 24)
        Me.LayoutControlItem18.Text = "مسئول صندوق"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(50, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem19.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem19.Control = Me.PictureEdit1
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(551, 138)
        Me.LayoutControlItem19.Text = "لوگوی صندوق"
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(50, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(327, 34)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem16.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem16.Control = Me.PersianDatePickerStartDate
        Me.LayoutControlItem16.Location = New System.Drawing.Point(327, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(248, 34)
        Me.LayoutControlItem16.Text = "تاریخ شروع"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(50, 13)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 34)
        Me.EmptySpaceItem7.MaxSize = New System.Drawing.Size(0, 16)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(10, 16)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(575, 16)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 278)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(575, 145)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(575, 465)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(123, 36)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "ذخیره"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(215, 257)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(0, 13)
        Me.LabelControl3.TabIndex = 10
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 465)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(109, 36)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "انصراف"
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(710, 449)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPageMain, Me.XtraTabPage3, Me.XtraTabPageWeb, Me.XtraTabPagePOS, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPage1.Text = "اطلاعات"
        '
        'XtraTabPageMain
        '
        Me.XtraTabPageMain.Controls.Add(Me.LayoutControl6)
        Me.XtraTabPageMain.Name = "XtraTabPageMain"
        Me.XtraTabPageMain.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPageMain.Text = "نمایش"
        '
        'LayoutControl6
        '
        Me.LayoutControl6.Controls.Add(Me.rdgrpRemainigCalcMethod)
        Me.LayoutControl6.Controls.Add(Me.tsShowContactDetailsInMainWindow)
        Me.LayoutControl6.Controls.Add(Me.tsShowKalamBozorgan)
        Me.LayoutControl6.Controls.Add(Me.tsShowMonthCalendar)
        Me.LayoutControl6.Controls.Add(Me.tsShowChartAndDataInMainWindow)
        Me.LayoutControl6.Controls.Add(Me.tsAlwaysShowMainDockPanels)
        Me.LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl6.Name = "LayoutControl6"
        Me.LayoutControl6.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(615, 212, 450, 400))
        Me.LayoutControl6.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl6.Root = Me.LayoutControlGroup7
        Me.LayoutControl6.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl6.TabIndex = 0
        Me.LayoutControl6.Text = "LayoutControl6"
        '
        'rdgrpRemainigCalcMethod
        '
        Me.rdgrpRemainigCalcMethod.Location = New System.Drawing.Point(12, 12)
        Me.rdgrpRemainigCalcMethod.Name = "rdgrpRemainigCalcMethod"
        Me.rdgrpRemainigCalcMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "فقط مانده تست"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "در صورت تست احتساب نشده) "), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "در هر صورت")})
        Me.rdgrpRemainigCalcMethod.Size = New System.Drawing.Size(465, 134)
        Me.rdgrpRemainigCalcMethod.StyleController = Me.LayoutControl6
        Me.rdgrpRemainigCalcMethod.TabIndex = 101
        '
        'tsShowContactDetailsInMainWindow
        '
        Me.tsShowContactDetailsInMainWindow.Location = New System.Drawing.Point(12, 206)
        Me.tsShowContactDetailsInMainWindow.Name = "tsShowContactDetailsInMainWindow"
        Me.tsShowContactDetailsInMainWindow.Properties.OffText = "غير فعال"
        Me.tsShowContactDetailsInMainWindow.Properties.OnText = "فعال"
        Me.tsShowContactDetailsInMainWindow.Size = New System.Drawing.Size(331, 24)
        Me.tsShowContactDetailsInMainWindow.StyleController = Me.LayoutControl6
        Me.tsShowContactDetailsInMainWindow.TabIndex = 100
        Me.tsShowContactDetailsInMainWindow.ToolTip = "برای فعال / غیرفعال  کردن هر گزینه می توانید یک بار روی آن کلیک کنید"
        '
        'tsShowKalamBozorgan
        '
        Me.tsShowKalamBozorgan.Enabled = False
        Me.tsShowKalamBozorgan.Location = New System.Drawing.Point(12, 262)
        Me.tsShowKalamBozorgan.Name = "tsShowKalamBozorgan"
        Me.tsShowKalamBozorgan.Properties.OffText = "غير فعال"
        Me.tsShowKalamBozorgan.Properties.OnText = "فعال"
        Me.tsShowKalamBozorgan.Size = New System.Drawing.Size(331, 24)
        Me.tsShowKalamBozorgan.StyleController = Me.LayoutControl6
        Me.tsShowKalamBozorgan.TabIndex = 99
        '
        'tsShowMonthCalendar
        '
        Me.tsShowMonthCalendar.Enabled = False
        Me.tsShowMonthCalendar.Location = New System.Drawing.Point(12, 234)
        Me.tsShowMonthCalendar.Name = "tsShowMonthCalendar"
        Me.tsShowMonthCalendar.Properties.OffText = "غير فعال"
        Me.tsShowMonthCalendar.Properties.OnText = "فعال"
        Me.tsShowMonthCalendar.Size = New System.Drawing.Size(331, 24)
        Me.tsShowMonthCalendar.StyleController = Me.LayoutControl6
        Me.tsShowMonthCalendar.TabIndex = 98
        Me.tsShowMonthCalendar.ToolTip = "برای فعال / غیرفعال  کردن هر گزینه می توانید یک بار روی آن کلیک کنید"
        '
        'tsShowChartAndDataInMainWindow
        '
        Me.tsShowChartAndDataInMainWindow.Location = New System.Drawing.Point(12, 150)
        Me.tsShowChartAndDataInMainWindow.Name = "tsShowChartAndDataInMainWindow"
        Me.tsShowChartAndDataInMainWindow.Properties.OffText = "غير فعال"
        Me.tsShowChartAndDataInMainWindow.Properties.OnText = "فعال"
        Me.tsShowChartAndDataInMainWindow.Size = New System.Drawing.Size(331, 24)
        Me.tsShowChartAndDataInMainWindow.StyleController = Me.LayoutControl6
        Me.tsShowChartAndDataInMainWindow.TabIndex = 97
        Me.tsShowChartAndDataInMainWindow.ToolTip = "برای فعال / غیرفعال  کردن هر گزینه می توانید یک بار روی آن کلیک کنید"
        '
        'tsAlwaysShowMainDockPanels
        '
        Me.tsAlwaysShowMainDockPanels.Location = New System.Drawing.Point(211, 178)
        Me.tsAlwaysShowMainDockPanels.Name = "tsAlwaysShowMainDockPanels"
        Me.tsAlwaysShowMainDockPanels.Properties.OffText = "غير فعال"
        Me.tsAlwaysShowMainDockPanels.Properties.OnText = "فعال"
        Me.tsAlwaysShowMainDockPanels.Size = New System.Drawing.Size(132, 24)
        Me.tsAlwaysShowMainDockPanels.StyleController = Me.LayoutControl6
        Me.tsAlwaysShowMainDockPanels.TabIndex = 96
        Me.tsAlwaysShowMainDockPanels.ToolTip = "برای فعال / غیرفعال  کردن هر گزینه می توانید یک بار روی آن کلیک کنید"
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup7.GroupBordersVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem35, Me.EmptySpaceItem9, Me.SimpleLabelItem1, Me.LayoutControlItem33, Me.LayoutControlItem32, Me.LayoutControlItem3, Me.LayoutControlItem36, Me.LayoutControlItem38})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.tsAlwaysShowMainDockPanels
        Me.LayoutControlItem35.Location = New System.Drawing.Point(199, 166)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(376, 28)
        Me.LayoutControlItem35.Text = "فقط پنجره های پیش نمایش یا نوتیفیکیشن تصویری باز شوند تا پنجره اصلی نرم افزار ه" &
    "مچنان در تمام زمان نمایش داده شود"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(237, 13)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 278)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(575, 145)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 166)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(199, 28)
        Me.SimpleLabelItem1.Text = "بازشدن خودکار پنجره ورود بعد از ... ثانیه"
        Me.SimpleLabelItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(158, 13)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.tsShowContactDetailsInMainWindow
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 194)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(575, 28)
        Me.LayoutControlItem33.Text = "نمایش اطلاعات تماس در پایین پنجره اصلی در گزارشات مختلف"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(237, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.tsShowChartAndDataInMainWindow
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 138)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(575, 28)
        Me.LayoutControlItem32.Text = "نمایش نمودار و اطلاعات مالی در پنجره اصلی برنامه"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(237, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsShowKalamBozorgan
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 250)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(575, 28)
        Me.LayoutControlItem3.Text = "نمایش تقویم قمری کنار تقویم شمسی در پایین پنجره اصلی"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(237, 13)
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.tsShowMonthCalendar
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 222)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(575, 28)
        Me.LayoutControlItem36.Text = "نمایش تقویم ماهانه در پایین پنجره اصلی"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(237, 13)
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.rdgrpRemainigCalcMethod
        Me.LayoutControlItem38.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem38.MaxSize = New System.Drawing.Size(0, 138)
        Me.LayoutControlItem38.MinSize = New System.Drawing.Size(160, 138)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(575, 138)
        Me.LayoutControlItem38.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem38.Text = "نمایش مانده تسویه در گزارشات معنا"
        Me.LayoutControlItem38.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(101, 13)
        Me.LayoutControlItem38.TextToControlDistance = 5
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPage3.Text = "پشتیبان گیری"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.AllowCustomization = False
        Me.LayoutControl4.Controls.Add(Me.Label1)
        Me.LayoutControl4.Controls.Add(Me.tsSendDocuments)
        Me.LayoutControl4.Controls.Add(Me.cmbCloudServer)
        Me.LayoutControl4.Controls.Add(Me.tsBackupInCloud)
        Me.LayoutControl4.Controls.Add(Me.spnedtAutoBackupfilecount)
        Me.LayoutControl4.Controls.Add(Me.tsUseUnlimitBackup)
        Me.LayoutControl4.Controls.Add(Me.btnedtAutoBackupPath)
        Me.LayoutControl4.Controls.Add(Me.tsAutoBackup)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(866, 150, 450, 400))
        Me.LayoutControl4.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl4.Root = Me.LayoutControlGroup4
        Me.LayoutControl4.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl4.TabIndex = 4
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(547, 46)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "به صورت معمول نرم افزار اصلی برای هر کاربر است و در Default تنظیمات هر کاربر منا" &
    "سب با مدیریت آن در نظر گرفته شده است. که در زیر تنظیمات آن مشخص می باشد"
        '
        'tsSendDocuments
        '
        Me.tsSendDocuments.Location = New System.Drawing.Point(36, 278)
        Me.tsSendDocuments.Name = "tsSendDocuments"
        Me.tsSendDocuments.Properties.OffText = "غير فعال"
        Me.tsSendDocuments.Properties.OnText = "فعال"
        Me.tsSendDocuments.Size = New System.Drawing.Size(330, 24)
        Me.tsSendDocuments.StyleController = Me.LayoutControl4
        Me.tsSendDocuments.TabIndex = 21
        '
        'cmbCloudServer
        '
        Me.cmbCloudServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCloudServer.EditValue = "FTP"
        Me.cmbCloudServer.Location = New System.Drawing.Point(36, 254)
        Me.cmbCloudServer.Name = "cmbCloudServer"
        Me.cmbCloudServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCloudServer.Properties.Appearance.Options.UseFont = True
        Me.cmbCloudServer.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCloudServer.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCloudServer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo, "آفلاین و پخش کردن تصادفی از بین رایانه های قابل اعتماد با منشأ قابل اتکا", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.TopCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "آفلاین و پخش کردن تصادفی از بین رایانه های قابل اعتماد با منشأ قابل اتکا", Nothing, Nothing, True)})
        Me.cmbCloudServer.Properties.Items.AddRange(New Object() {"FTP", "GoogleDrive"})
        Me.cmbCloudServer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCloudServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCloudServer.Size = New System.Drawing.Size(452, 20)
        Me.cmbCloudServer.StyleController = Me.LayoutControl4
        Me.cmbCloudServer.TabIndex = 46
        '
        'tsBackupInCloud
        '
        Me.tsBackupInCloud.EditValue = True
        Me.tsBackupInCloud.Enabled = False
        Me.tsBackupInCloud.Location = New System.Drawing.Point(24, 196)
        Me.tsBackupInCloud.Name = "tsBackupInCloud"
        Me.tsBackupInCloud.Properties.OffText = "غير فعال"
        Me.tsBackupInCloud.Properties.OnText = "فعال"
        Me.tsBackupInCloud.Size = New System.Drawing.Size(354, 24)
        Me.tsBackupInCloud.StyleController = Me.LayoutControl4
        Me.tsBackupInCloud.TabIndex = 20
        '
        'spnedtAutoBackupfilecount
        '
        Me.spnedtAutoBackupfilecount.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.spnedtAutoBackupfilecount.Location = New System.Drawing.Point(398, 120)
        Me.spnedtAutoBackupfilecount.Name = "spnedtAutoBackupfilecount"
        Me.spnedtAutoBackupfilecount.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtAutoBackupfilecount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.spnedtAutoBackupfilecount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtAutoBackupfilecount.Properties.IsFloatValue = False
        Me.spnedtAutoBackupfilecount.Properties.Mask.EditMask = "N00"
        Me.spnedtAutoBackupfilecount.Size = New System.Drawing.Size(62, 20)
        Me.spnedtAutoBackupfilecount.StyleController = Me.LayoutControl4
        Me.spnedtAutoBackupfilecount.TabIndex = 3
        '
        'tsUseUnlimitBackup
        '
        Me.tsUseUnlimitBackup.Location = New System.Drawing.Point(24, 92)
        Me.tsUseUnlimitBackup.Name = "tsUseUnlimitBackup"
        Me.tsUseUnlimitBackup.Properties.OffText = "غير فعال"
        Me.tsUseUnlimitBackup.Properties.OnText = "فعال"
        Me.tsUseUnlimitBackup.Size = New System.Drawing.Size(354, 24)
        Me.tsUseUnlimitBackup.StyleController = Me.LayoutControl4
        Me.tsUseUnlimitBackup.TabIndex = 20
        '
        'btnedtAutoBackupPath
        '
        Me.btnedtAutoBackupPath.Location = New System.Drawing.Point(24, 68)
        Me.btnedtAutoBackupPath.Name = "btnedtAutoBackupPath"
        Me.btnedtAutoBackupPath.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedtAutoBackupPath.Properties.Appearance.Options.UseFont = True
        Me.btnedtAutoBackupPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnedtAutoBackupPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnedtAutoBackupPath.Size = New System.Drawing.Size(547, 20)
        Me.btnedtAutoBackupPath.StyleController = Me.LayoutControl4
        Me.btnedtAutoBackupPath.TabIndex = 0
        Me.btnedtAutoBackupPath.ToolTip = "مسیر یا یک فایل منتقل میشود و یا پوشه ای ایجاد میشود و یا نامش  تغییر میکند"
        '
        'tsAutoBackup
        '
        Me.tsAutoBackup.EditValue = True
        Me.tsAutoBackup.Enabled = False
        Me.tsAutoBackup.Location = New System.Drawing.Point(12, 12)
        Me.tsAutoBackup.Name = "tsAutoBackup"
        Me.tsAutoBackup.Properties.OffText = "غير فعال"
        Me.tsAutoBackup.Properties.OnText = "فعال"
        Me.tsAutoBackup.Size = New System.Drawing.Size(378, 24)
        Me.tsAutoBackup.StyleController = Me.LayoutControl4
        Me.tsAutoBackup.TabIndex = 19
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.lcgBackupAddress, Me.EmptySpaceItem5})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.tsAutoBackup
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(575, 28)
        Me.LayoutControlItem12.Text = "پشتیبان گیری خودکار بعد از بستن نرم افزار در یکی از مسیرهای زیر"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(190, 13)
        '
        'lcgBackupAddress
        '
        Me.lcgBackupAddress.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem14, Me.lciNumberOfFiles, Me.EmptySpaceItem1, Me.lcgBackupInCloud, Me.lciBackupInCloudToggle, Me.LayoutControlItem40, Me.SimpleSeparator1})
        Me.lcgBackupAddress.Location = New System.Drawing.Point(0, 28)
        Me.lcgBackupAddress.Name = "lcgBackupAddress"
        Me.lcgBackupAddress.Size = New System.Drawing.Size(575, 290)
        Me.lcgBackupAddress.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnedtAutoBackupPath
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(551, 40)
        Me.LayoutControlItem13.Text = "نشانی"
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(190, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsUseUnlimitBackup
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem14.Text = "مداومت پشتیبان گیری برای خارج از نرم افزار"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(190, 13)
        '
        'lciNumberOfFiles
        '
        Me.lciNumberOfFiles.Control = Me.spnedtAutoBackupfilecount
        Me.lciNumberOfFiles.Location = New System.Drawing.Point(374, 68)
        Me.lciNumberOfFiles.Name = "lciNumberOfFiles"
        Me.lciNumberOfFiles.Size = New System.Drawing.Size(177, 24)
        Me.lciNumberOfFiles.Text = "نگه داشتن تعداد آخرین پشتیبان گیری ها"
        Me.lciNumberOfFiles.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciNumberOfFiles.TextSize = New System.Drawing.Size(106, 13)
        Me.lciNumberOfFiles.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 68)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(374, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgBackupInCloud
        '
        Me.lcgBackupInCloud.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem29, Me.LayoutControlItem30})
        Me.lcgBackupInCloud.Location = New System.Drawing.Point(0, 172)
        Me.lcgBackupInCloud.Name = "lcgBackupInCloud"
        Me.lcgBackupInCloud.Size = New System.Drawing.Size(551, 94)
        Me.lcgBackupInCloud.Text = "پشتیبان گیری برای خارج از نرم افزار"
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.cmbCloudServer
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(527, 24)
        Me.LayoutControlItem29.Text = "سرور ابری"
        Me.LayoutControlItem29.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(66, 13)
        Me.LayoutControlItem29.TextToControlDistance = 5
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.tsSendDocuments
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(527, 28)
        Me.LayoutControlItem30.Text = "ارسال اسناد پست شده برای خارج از نرم افزار"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(190, 13)
        '
        'lciBackupInCloudToggle
        '
        Me.lciBackupInCloudToggle.Control = Me.tsBackupInCloud
        Me.lciBackupInCloudToggle.Location = New System.Drawing.Point(0, 144)
        Me.lciBackupInCloudToggle.Name = "lciBackupInCloudToggle"
        Me.lciBackupInCloudToggle.Size = New System.Drawing.Size(551, 28)
        Me.lciBackupInCloudToggle.Text = "پشتیبان گیری برای خارج از نرم افزار"
        Me.lciBackupInCloudToggle.TextSize = New System.Drawing.Size(190, 13)
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.Label1
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 92)
        Me.LayoutControlItem40.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem40.MinSize = New System.Drawing.Size(24, 50)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(551, 50)
        Me.LayoutControlItem40.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem40.TextVisible = False
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(0, 142)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(551, 2)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 318)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(575, 105)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPageWeb
        '
        Me.XtraTabPageWeb.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPageWeb.Name = "XtraTabPageWeb"
        Me.XtraTabPageWeb.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPageWeb.Text = "همگام سازی وب"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.AllowCustomization = False
        Me.LayoutControl3.Controls.Add(Me.tsConnectToHTTPS)
        Me.LayoutControl3.Controls.Add(Me.tsSyncOnlinePaymentConfirm)
        Me.LayoutControl3.Controls.Add(Me.HyperLinkEditOnlinePaymentHelp)
        Me.LayoutControl3.Controls.Add(Me.cmbTargetAccount)
        Me.LayoutControl3.Controls.Add(Me.tsSyncWithWebManuallyConfirm)
        Me.LayoutControl3.Controls.Add(Me.tsSyncWithWebPeriodically)
        Me.LayoutControl3.Controls.Add(Me.tsSyncWithWebAutomatically)
        Me.LayoutControl3.Controls.Add(Me.txtWebServiceUsername)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl3.TabIndex = 17
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'tsConnectToHTTPS
        '
        Me.tsConnectToHTTPS.Location = New System.Drawing.Point(24, 150)
        Me.tsConnectToHTTPS.Name = "tsConnectToHTTPS"
        Me.tsConnectToHTTPS.Properties.OffText = "غير فعال"
        Me.tsConnectToHTTPS.Properties.OnText = "فعال"
        Me.tsConnectToHTTPS.Size = New System.Drawing.Size(201, 24)
        Me.tsConnectToHTTPS.StyleController = Me.LayoutControl3
        Me.tsConnectToHTTPS.TabIndex = 95
        '
        'tsSyncOnlinePaymentConfirm
        '
        Me.tsSyncOnlinePaymentConfirm.Location = New System.Drawing.Point(24, 268)
        Me.tsSyncOnlinePaymentConfirm.Name = "tsSyncOnlinePaymentConfirm"
        Me.tsSyncOnlinePaymentConfirm.Properties.OffText = "غير فعال"
        Me.tsSyncOnlinePaymentConfirm.Properties.OnText = "فعال"
        Me.tsSyncOnlinePaymentConfirm.Size = New System.Drawing.Size(201, 24)
        Me.tsSyncOnlinePaymentConfirm.StyleController = Me.LayoutControl3
        Me.tsSyncOnlinePaymentConfirm.TabIndex = 20
        '
        'HyperLinkEditOnlinePaymentHelp
        '
        Me.HyperLinkEditOnlinePaymentHelp.EditValue = "https://www.google.com/settings/security/lesssecureapps"
        Me.HyperLinkEditOnlinePaymentHelp.Location = New System.Drawing.Point(24, 220)
        Me.HyperLinkEditOnlinePaymentHelp.Name = "HyperLinkEditOnlinePaymentHelp"
        Me.HyperLinkEditOnlinePaymentHelp.Size = New System.Drawing.Size(547, 20)
        Me.HyperLinkEditOnlinePaymentHelp.StyleController = Me.LayoutControl3
        Me.HyperLinkEditOnlinePaymentHelp.TabIndex = 58
        '
        'cmbTargetAccount
        '
        Me.cmbTargetAccount.Location = New System.Drawing.Point(24, 244)
        Me.cmbTargetAccount.Name = "cmbTargetAccount"
        Me.cmbTargetAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTargetAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbTargetAccount.Size = New System.Drawing.Size(250, 20)
        Me.cmbTargetAccount.StyleController = Me.LayoutControl3
        Me.cmbTargetAccount.TabIndex = 72
        '
        'tsSyncWithWebManuallyConfirm
        '
        Me.tsSyncWithWebManuallyConfirm.Location = New System.Drawing.Point(24, 122)
        Me.tsSyncWithWebManuallyConfirm.Name = "tsSyncWithWebManuallyConfirm"
        Me.tsSyncWithWebManuallyConfirm.Properties.OffText = "غير فعال"
        Me.tsSyncWithWebManuallyConfirm.Properties.OnText = "فعال"
        Me.tsSyncWithWebManuallyConfirm.Size = New System.Drawing.Size(201, 24)
        Me.tsSyncWithWebManuallyConfirm.StyleController = Me.LayoutControl3
        Me.tsSyncWithWebManuallyConfirm.TabIndex = 19
        '
        'tsSyncWithWebPeriodically
        '
        Me.tsSyncWithWebPeriodically.Location = New System.Drawing.Point(24, 94)
        Me.tsSyncWithWebPeriodically.Name = "tsSyncWithWebPeriodically"
        Me.tsSyncWithWebPeriodically.Properties.OffText = "غير فعال"
        Me.tsSyncWithWebPeriodically.Properties.OnText = "فعال"
        Me.tsSyncWithWebPeriodically.Size = New System.Drawing.Size(201, 24)
        Me.tsSyncWithWebPeriodically.StyleController = Me.LayoutControl3
        Me.tsSyncWithWebPeriodically.TabIndex = 18
        '
        'tsSyncWithWebAutomatically
        '
        Me.tsSyncWithWebAutomatically.Location = New System.Drawing.Point(24, 66)
        Me.tsSyncWithWebAutomatically.Name = "tsSyncWithWebAutomatically"
        Me.tsSyncWithWebAutomatically.Properties.OffText = "غير فعال"
        Me.tsSyncWithWebAutomatically.Properties.OnText = "فعال"
        Me.tsSyncWithWebAutomatically.Size = New System.Drawing.Size(201, 24)
        Me.tsSyncWithWebAutomatically.StyleController = Me.LayoutControl3
        Me.tsSyncWithWebAutomatically.TabIndex = 18
        '
        'txtWebServiceUsername
        '
        Me.txtWebServiceUsername.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWebServiceUsername.EditValue = ""
        Me.txtWebServiceUsername.Location = New System.Drawing.Point(12, 12)
        Me.txtWebServiceUsername.Name = "txtWebServiceUsername"
        Me.txtWebServiceUsername.Properties.ReadOnly = True
        Me.txtWebServiceUsername.Size = New System.Drawing.Size(462, 20)
        Me.txtWebServiceUsername.StyleController = Me.LayoutControl3
        Me.txtWebServiceUsername.TabIndex = 0
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlGroup8, Me.LayoutControlGroup9, Me.EmptySpaceItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(595, 443)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtWebServiceUsername
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(575, 24)
        Me.LayoutControlItem11.Text = "نام کاربری ثبت شده در پارسیان"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(104, 13)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem20, Me.LayoutControlItem34})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(575, 154)
        Me.LayoutControlGroup8.Text = "همگام سازی با وب سرور"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.tsSyncWithWebAutomatically
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem9.Text = "ذخیره آنلاین به صورت خودکار"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(343, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.tsSyncWithWebPeriodically
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem10.Text = "به اشتراک گذاری زمان گرفتن دریافت و پرداخت و هماهنگ سازی اتوماتیک پس از مدت زم" &
    "ان مشخص شده"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(343, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.tsSyncWithWebManuallyConfirm
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem20.Text = "احتیاج به تائید اشتراک گذاری زمان گرفتن دریافت و پرداخت"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(343, 13)
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.tsConnectToHTTPS
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem34.Text = "اتصال از طریق"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(343, 13)
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28, Me.LayoutControlItem31, Me.LayoutControlItem21})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 178)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(575, 118)
        Me.LayoutControlGroup9.Text = "پرداخت انلاین"
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.cmbTargetAccount
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(551, 24)
        Me.LayoutControlItem28.Text = "حساب مقصد"
        Me.LayoutControlItem28.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(292, 13)
        Me.LayoutControlItem28.TextToControlDistance = 5
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.HyperLinkEditOnlinePaymentHelp
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(551, 24)
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.tsSyncOnlinePaymentConfirm
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(551, 28)
        Me.LayoutControlItem21.Text = "پرداخت انلاین نیاز به تائید دارد"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(343, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 296)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(575, 127)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'XtraTabPagePOS
        '
        Me.XtraTabPagePOS.Controls.Add(Me.LayoutControl7)
        Me.XtraTabPagePOS.Name = "XtraTabPagePOS"
        Me.XtraTabPagePOS.PageEnabled = False
        Me.XtraTabPagePOS.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPagePOS.Text = "پوز و خزانه اصلی"
        '
        'LayoutControl7
        '
        Me.LayoutControl7.Controls.Add(Me.btnPOSBANCancelWait)
        Me.LayoutControl7.Controls.Add(Me.cmbPOSSpeed)
        Me.LayoutControl7.Controls.Add(Me.txtPOSReceiver)
        Me.LayoutControl7.Controls.Add(Me.txtPOSTerminal)
        Me.LayoutControl7.Controls.Add(Me.txtPOSSerial)
        Me.LayoutControl7.Controls.Add(Me.cmbPOSBANPort)
        Me.LayoutControl7.Controls.Add(Me.cmbPOSCompany)
        Me.LayoutControl7.Controls.Add(Me.rdgrpPOSConnectionType)
        Me.LayoutControl7.Controls.Add(Me.tsPayOnlyWithPOS)
        Me.LayoutControl7.Controls.Add(Me.btnTestPOS)
        Me.LayoutControl7.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl7.Controls.Add(Me.cmbCOMPort)
        Me.LayoutControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl7.Name = "LayoutControl7"
        Me.LayoutControl7.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(803, 234, 450, 400))
        Me.LayoutControl7.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl7.Root = Me.LayoutControlGroup10
        Me.LayoutControl7.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl7.TabIndex = 0
        Me.LayoutControl7.Text = "LayoutControl7"
        '
        'btnPOSBANCancelWait
        '
        Me.btnPOSBANCancelWait.Location = New System.Drawing.Point(12, 275)
        Me.btnPOSBANCancelWait.Name = "btnPOSBANCancelWait"
        Me.btnPOSBANCancelWait.Size = New System.Drawing.Size(85, 22)
        Me.btnPOSBANCancelWait.StyleController = Me.LayoutControl7
        Me.btnPOSBANCancelWait.TabIndex = 95
        Me.btnPOSBANCancelWait.Text = "ابطال فرمان"
        '
        'cmbPOSSpeed
        '
        Me.cmbPOSSpeed.EditValue = "115200"
        Me.cmbPOSSpeed.Location = New System.Drawing.Point(12, 349)
        Me.cmbPOSSpeed.Name = "cmbPOSSpeed"
        Me.cmbPOSSpeed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPOSSpeed.Properties.Appearance.Options.UseFont = True
        Me.cmbPOSSpeed.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPOSSpeed.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbPOSSpeed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPOSSpeed.Properties.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "14400", "19200", "38400", "56000", "57600", "115200"})
        Me.cmbPOSSpeed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPOSSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPOSSpeed.Size = New System.Drawing.Size(492, 20)
        Me.cmbPOSSpeed.StyleController = Me.LayoutControl7
        Me.cmbPOSSpeed.TabIndex = 96
        '
        'txtPOSReceiver
        '
        Me.txtPOSReceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOSReceiver.EditValue = ""
        Me.txtPOSReceiver.Location = New System.Drawing.Point(17, 246)
        Me.txtPOSReceiver.Name = "txtPOSReceiver"
        Me.txtPOSReceiver.Size = New System.Drawing.Size(484, 20)
        Me.txtPOSReceiver.StyleController = Me.LayoutControl7
        Me.txtPOSReceiver.TabIndex = 97
        '
        'txtPOSTerminal
        '
        Me.txtPOSTerminal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOSTerminal.EditValue = ""
        Me.txtPOSTerminal.Location = New System.Drawing.Point(17, 222)
        Me.txtPOSTerminal.Name = "txtPOSTerminal"
        Me.txtPOSTerminal.Size = New System.Drawing.Size(484, 20)
        Me.txtPOSTerminal.StyleController = Me.LayoutControl7
        Me.txtPOSTerminal.TabIndex = 96
        '
        'txtPOSSerial
        '
        Me.txtPOSSerial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOSSerial.EditValue = ""
        Me.txtPOSSerial.Location = New System.Drawing.Point(17, 198)
        Me.txtPOSSerial.Name = "txtPOSSerial"
        Me.txtPOSSerial.Size = New System.Drawing.Size(484, 20)
        Me.txtPOSSerial.StyleController = Me.LayoutControl7
        Me.txtPOSSerial.TabIndex = 95
        '
        'cmbPOSBANPort
        '
        Me.cmbPOSBANPort.EditValue = "پورت"
        Me.cmbPOSBANPort.Location = New System.Drawing.Point(12, 301)
        Me.cmbPOSBANPort.Name = "cmbPOSBANPort"
        Me.cmbPOSBANPort.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPOSBANPort.Properties.Appearance.Options.UseFont = True
        Me.cmbPOSBANPort.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPOSBANPort.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbPOSBANPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPOSBANPort.Properties.Items.AddRange(New Object() {"پورت", "پورت RS-232", "پورت LPT"})
        Me.cmbPOSBANPort.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPOSBANPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPOSBANPort.Size = New System.Drawing.Size(492, 20)
        Me.cmbPOSBANPort.StyleController = Me.LayoutControl7
        Me.cmbPOSBANPort.TabIndex = 95
        '
        'cmbPOSCompany
        '
        Me.cmbPOSCompany.Location = New System.Drawing.Point(12, 151)
        Me.cmbPOSCompany.Name = "cmbPOSCompany"
        Me.cmbPOSCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPOSCompany.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک سامان", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک ملت", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک ملی ایران", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک اقتصاد نوین", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک آینده", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک پاسارگاد", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک کشاورزی ایران", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک آینده", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پست بانک ایران", 9, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک صادرات ایران", 10, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک پارسیان", 11, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بانک رفاه", 12, -1)})
        Me.cmbPOSCompany.Size = New System.Drawing.Size(492, 20)
        Me.cmbPOSCompany.StyleController = Me.LayoutControl7
        Me.cmbPOSCompany.TabIndex = 98
        '
        'rdgrpPOSConnectionType
        '
        Me.rdgrpPOSConnectionType.Location = New System.Drawing.Point(12, 78)
        Me.rdgrpPOSConnectionType.Name = "rdgrpPOSConnectionType"
        Me.rdgrpPOSConnectionType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "سی اُم"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "پارسیان کیش")})
        Me.rdgrpPOSConnectionType.Size = New System.Drawing.Size(492, 69)
        Me.rdgrpPOSConnectionType.StyleController = Me.LayoutControl7
        Me.rdgrpPOSConnectionType.TabIndex = 97
        '
        'tsPayOnlyWithPOS
        '
        Me.tsPayOnlyWithPOS.EditValue = True
        Me.tsPayOnlyWithPOS.Location = New System.Drawing.Point(12, 407)
        Me.tsPayOnlyWithPOS.Name = "tsPayOnlyWithPOS"
        Me.tsPayOnlyWithPOS.Properties.OffText = "غير فعال"
        Me.tsPayOnlyWithPOS.Properties.OnText = "فعال"
        Me.tsPayOnlyWithPOS.Size = New System.Drawing.Size(352, 24)
        Me.tsPayOnlyWithPOS.StyleController = Me.LayoutControl7
        Me.tsPayOnlyWithPOS.TabIndex = 95
        '
        'btnTestPOS
        '
        Me.btnTestPOS.Location = New System.Drawing.Point(101, 275)
        Me.btnTestPOS.Name = "btnTestPOS"
        Me.btnTestPOS.Size = New System.Drawing.Size(67, 22)
        Me.btnTestPOS.StyleController = Me.LayoutControl7
        Me.btnTestPOS.TabIndex = 47
        Me.btnTestPOS.Text = "تست پوز"
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(12, 383)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(492, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl7
        Me.cmbAccounts.TabIndex = 11
        '
        'cmbCOMPort
        '
        Me.cmbCOMPort.Location = New System.Drawing.Point(12, 325)
        Me.cmbCOMPort.Name = "cmbCOMPort"
        Me.cmbCOMPort.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCOMPort.Properties.Appearance.Options.UseFont = True
        Me.cmbCOMPort.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCOMPort.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCOMPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCOMPort.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCOMPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCOMPort.Size = New System.Drawing.Size(492, 20)
        Me.cmbCOMPort.StyleController = Me.LayoutControl7
        Me.cmbCOMPort.TabIndex = 45
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup10.GroupBordersVisible = False
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem25, Me.LayoutControlItem37, Me.LayoutControlItem15, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.lciIranKish, Me.LayoutControlItem22, Me.LayoutControlItem26, Me.lciPOSBANCancelWait, Me.lciCOMPort, Me.lciPOSBANPort, Me.LayoutControlItem7, Me.lciPOSSpeed, Me.SimpleLabelItem2})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControlGroup10.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem25.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem25.Control = Me.cmbAccounts
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 371)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(575, 24)
        Me.LayoutControlItem25.Text = "کارت های شما در سیستم"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.tsPayOnlyWithPOS
        Me.LayoutControlItem37.Location = New System.Drawing.Point(0, 395)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(356, 28)
        Me.LayoutControlItem37.Text = "پرداخت صد در صد از طریق پوز"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem15.Control = Me.cmbPOSCompany
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 139)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(575, 24)
        Me.LayoutControlItem15.Text = "بانک عامل"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 361)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(575, 10)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(160, 263)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(415, 26)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciIranKish
        '
        Me.lciIranKish.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem27})
        Me.lciIranKish.Location = New System.Drawing.Point(0, 163)
        Me.lciIranKish.Name = "lciIranKish"
        Me.lciIranKish.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 0, 2, 2)
        Me.lciIranKish.Size = New System.Drawing.Size(575, 100)
        Me.lciIranKish.Text = "مشخصات پارسیان کیش"
        Me.lciIranKish.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem23.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem23.Control = Me.txtPOSSerial
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(567, 24)
        Me.LayoutControlItem23.Text = "سریال دستگاه"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem24.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem24.Control = Me.txtPOSTerminal
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(567, 24)
        Me.LayoutControlItem24.Text = "ترمینال"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem27.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem27.Control = Me.txtPOSReceiver
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(567, 24)
        Me.LayoutControlItem27.Text = "دریافت کننده"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(575, 66)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.btnTestPOS
        Me.LayoutControlItem26.Location = New System.Drawing.Point(89, 263)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'lciPOSBANCancelWait
        '
        Me.lciPOSBANCancelWait.Control = Me.btnPOSBANCancelWait
        Me.lciPOSBANCancelWait.Location = New System.Drawing.Point(0, 263)
        Me.lciPOSBANCancelWait.Name = "lciPOSBANCancelWait"
        Me.lciPOSBANCancelWait.Size = New System.Drawing.Size(89, 26)
        Me.lciPOSBANCancelWait.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPOSBANCancelWait.TextVisible = False
        '
        'lciCOMPort
        '
        Me.lciCOMPort.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCOMPort.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lciCOMPort.Control = Me.cmbCOMPort
        Me.lciCOMPort.Location = New System.Drawing.Point(0, 313)
        Me.lciCOMPort.Name = "lciCOMPort"
        Me.lciCOMPort.Size = New System.Drawing.Size(575, 24)
        Me.lciCOMPort.Text = "پورت سری"
        Me.lciCOMPort.TextSize = New System.Drawing.Size(76, 13)
        Me.lciCOMPort.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPOSBANPort
        '
        Me.lciPOSBANPort.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPOSBANPort.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lciPOSBANPort.Control = Me.cmbPOSBANPort
        Me.lciPOSBANPort.Location = New System.Drawing.Point(0, 289)
        Me.lciPOSBANPort.Name = "lciPOSBANPort"
        Me.lciPOSBANPort.Size = New System.Drawing.Size(575, 24)
        Me.lciPOSBANPort.Text = "نوع ارتباط"
        Me.lciPOSBANPort.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlItem7.Control = Me.rdgrpPOSConnectionType
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 73)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(133, 73)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(575, 73)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "نوع اتصال به پوز"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(76, 13)
        '
        'lciPOSSpeed
        '
        Me.lciPOSSpeed.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPOSSpeed.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lciPOSSpeed.Control = Me.cmbPOSSpeed
        Me.lciPOSSpeed.Location = New System.Drawing.Point(0, 337)
        Me.lciPOSSpeed.Name = "lciPOSSpeed"
        Me.lciPOSSpeed.Size = New System.Drawing.Size(575, 24)
        Me.lciPOSSpeed.Text = "سرعت پورت سری"
        Me.lciPOSSpeed.TextSize = New System.Drawing.Size(76, 13)
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.AllowHotTrack = False
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(356, 395)
        Me.SimpleLabelItem2.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(219, 28)
        Me.SimpleLabelItem2.Text = "پرداخت صد در صد از طریق پوز"
        Me.SimpleLabelItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(215, 13)
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(595, 443)
        Me.XtraTabPage4.Text = "یادآور ها"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.tsReminder4LowInventory)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4ContractsServicesDelay)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4ContractsExpiration)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4MandatoryContracts)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4CalcMonthlyCharge)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4RecurringDues)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4RecurringCosts)
        Me.LayoutControl1.Controls.Add(Me.tsRememberReportsStartDate)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4IssuedCheques)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4IncomingCheques)
        Me.LayoutControl1.Controls.Add(Me.tsReminder4FinishedRents)
        Me.LayoutControl1.Controls.Add(Me.tsDownloadNewerVersion)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.tsActivateCallerID)
        Me.LayoutControl1.Controls.Add(Me.tsCheckNewerVersion)
        Me.LayoutControl1.Controls.Add(Me.tsShowFilterRow)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(595, 443)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tsReminder4LowInventory
        '
        Me.tsReminder4LowInventory.Location = New System.Drawing.Point(30, 423)
        Me.tsReminder4LowInventory.Name = "tsReminder4LowInventory"
        Me.tsReminder4LowInventory.Properties.OffText = "غير فعال"
        Me.tsReminder4LowInventory.Properties.OnText = "فعال"
        Me.tsReminder4LowInventory.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4LowInventory.StyleController = Me.LayoutControl1
        Me.tsReminder4LowInventory.TabIndex = 100
        '
        'tsReminder4ContractsServicesDelay
        '
        Me.tsReminder4ContractsServicesDelay.Location = New System.Drawing.Point(30, 395)
        Me.tsReminder4ContractsServicesDelay.Name = "tsReminder4ContractsServicesDelay"
        Me.tsReminder4ContractsServicesDelay.Properties.OffText = "غير فعال"
        Me.tsReminder4ContractsServicesDelay.Properties.OnText = "فعال"
        Me.tsReminder4ContractsServicesDelay.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4ContractsServicesDelay.StyleController = Me.LayoutControl1
        Me.tsReminder4ContractsServicesDelay.TabIndex = 99
        '
        'tsReminder4ContractsExpiration
        '
        Me.tsReminder4ContractsExpiration.Location = New System.Drawing.Point(30, 367)
        Me.tsReminder4ContractsExpiration.Name = "tsReminder4ContractsExpiration"
        Me.tsReminder4ContractsExpiration.Properties.OffText = "غير فعال"
        Me.tsReminder4ContractsExpiration.Properties.OnText = "فعال"
        Me.tsReminder4ContractsExpiration.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4ContractsExpiration.StyleController = Me.LayoutControl1
        Me.tsReminder4ContractsExpiration.TabIndex = 98
        '
        'tsReminder4MandatoryContracts
        '
        Me.tsReminder4MandatoryContracts.Location = New System.Drawing.Point(30, 339)
        Me.tsReminder4MandatoryContracts.Name = "tsReminder4MandatoryContracts"
        Me.tsReminder4MandatoryContracts.Properties.OffText = "غير فعال"
        Me.tsReminder4MandatoryContracts.Properties.OnText = "فعال"
        Me.tsReminder4MandatoryContracts.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4MandatoryContracts.StyleController = Me.LayoutControl1
        Me.tsReminder4MandatoryContracts.TabIndex = 97
        '
        'tsReminder4CalcMonthlyCharge
        '
        Me.tsReminder4CalcMonthlyCharge.Location = New System.Drawing.Point(30, 255)
        Me.tsReminder4CalcMonthlyCharge.Name = "tsReminder4CalcMonthlyCharge"
        Me.tsReminder4CalcMonthlyCharge.Properties.OffText = "غير فعال"
        Me.tsReminder4CalcMonthlyCharge.Properties.OnText = "فعال"
        Me.tsReminder4CalcMonthlyCharge.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4CalcMonthlyCharge.StyleController = Me.LayoutControl1
        Me.tsReminder4CalcMonthlyCharge.TabIndex = 96
        '
        'tsReminder4RecurringDues
        '
        Me.tsReminder4RecurringDues.Location = New System.Drawing.Point(30, 311)
        Me.tsReminder4RecurringDues.Name = "tsReminder4RecurringDues"
        Me.tsReminder4RecurringDues.Properties.OffText = "غير فعال"
        Me.tsReminder4RecurringDues.Properties.OnText = "فعال"
        Me.tsReminder4RecurringDues.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4RecurringDues.StyleController = Me.LayoutControl1
        Me.tsReminder4RecurringDues.TabIndex = 96
        '
        'tsReminder4RecurringCosts
        '
        Me.tsReminder4RecurringCosts.Location = New System.Drawing.Point(30, 283)
        Me.tsReminder4RecurringCosts.Name = "tsReminder4RecurringCosts"
        Me.tsReminder4RecurringCosts.Properties.OffText = "غير فعال"
        Me.tsReminder4RecurringCosts.Properties.OnText = "فعال"
        Me.tsReminder4RecurringCosts.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4RecurringCosts.StyleController = Me.LayoutControl1
        Me.tsReminder4RecurringCosts.TabIndex = 95
        '
        'tsRememberReportsStartDate
        '
        Me.tsRememberReportsStartDate.Location = New System.Drawing.Point(29, 12)
        Me.tsRememberReportsStartDate.Name = "tsRememberReportsStartDate"
        Me.tsRememberReportsStartDate.Properties.OffText = "غير فعال"
        Me.tsRememberReportsStartDate.Properties.OnText = "فعال"
        Me.tsRememberReportsStartDate.Size = New System.Drawing.Size(350, 24)
        Me.tsRememberReportsStartDate.StyleController = Me.LayoutControl1
        Me.tsRememberReportsStartDate.TabIndex = 95
        Me.tsRememberReportsStartDate.ToolTip = "فعال کردن ذخیره سازی تاریخ شروع گزارشات شما برای روزهای بعدی"
        '
        'tsReminder4IssuedCheques
        '
        Me.tsReminder4IssuedCheques.Location = New System.Drawing.Point(30, 171)
        Me.tsReminder4IssuedCheques.Name = "tsReminder4IssuedCheques"
        Me.tsReminder4IssuedCheques.Properties.OffText = "غير فعال"
        Me.tsReminder4IssuedCheques.Properties.OnText = "فعال"
        Me.tsReminder4IssuedCheques.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4IssuedCheques.StyleController = Me.LayoutControl1
        Me.tsReminder4IssuedCheques.TabIndex = 16
        '
        'tsReminder4IncomingCheques
        '
        Me.tsReminder4IncomingCheques.Location = New System.Drawing.Point(30, 199)
        Me.tsReminder4IncomingCheques.Name = "tsReminder4IncomingCheques"
        Me.tsReminder4IncomingCheques.Properties.OffText = "غير فعال"
        Me.tsReminder4IncomingCheques.Properties.OnText = "فعال"
        Me.tsReminder4IncomingCheques.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4IncomingCheques.StyleController = Me.LayoutControl1
        Me.tsReminder4IncomingCheques.TabIndex = 15
        '
        'tsReminder4FinishedRents
        '
        Me.tsReminder4FinishedRents.Location = New System.Drawing.Point(30, 227)
        Me.tsReminder4FinishedRents.Name = "tsReminder4FinishedRents"
        Me.tsReminder4FinishedRents.Properties.OffText = "غير فعال"
        Me.tsReminder4FinishedRents.Properties.OnText = "فعال"
        Me.tsReminder4FinishedRents.Size = New System.Drawing.Size(348, 24)
        Me.tsReminder4FinishedRents.StyleController = Me.LayoutControl1
        Me.tsReminder4FinishedRents.TabIndex = 14
        '
        'tsDownloadNewerVersion
        '
        Me.tsDownloadNewerVersion.Location = New System.Drawing.Point(29, 96)
        Me.tsDownloadNewerVersion.Name = "tsDownloadNewerVersion"
        Me.tsDownloadNewerVersion.Properties.OffText = "غير فعال"
        Me.tsDownloadNewerVersion.Properties.OnText = "فعال"
        Me.tsDownloadNewerVersion.Size = New System.Drawing.Size(350, 24)
        Me.tsDownloadNewerVersion.StyleController = Me.LayoutControl1
        Me.tsDownloadNewerVersion.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 124)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "فعال کردن شناسیایی و ضبط خودکار تماسها"
        '
        'tsActivateCallerID
        '
        Me.tsActivateCallerID.Enabled = False
        Me.tsActivateCallerID.Location = New System.Drawing.Point(193, 124)
        Me.tsActivateCallerID.Name = "tsActivateCallerID"
        Me.tsActivateCallerID.Properties.OffText = "غير فعال"
        Me.tsActivateCallerID.Properties.OnText = "فعال"
        Me.tsActivateCallerID.Size = New System.Drawing.Size(186, 24)
        Me.tsActivateCallerID.StyleController = Me.LayoutControl1
        Me.tsActivateCallerID.TabIndex = 12
        Me.tsActivateCallerID.ToolTip = "برای فعال / غیرفعال  کردن هر گزینه می توانید یک بار روی آن کلیک کنید"
        '
        'tsCheckNewerVersion
        '
        Me.tsCheckNewerVersion.Location = New System.Drawing.Point(29, 68)
        Me.tsCheckNewerVersion.Name = "tsCheckNewerVersion"
        Me.tsCheckNewerVersion.Properties.OffText = "غير فعال"
        Me.tsCheckNewerVersion.Properties.OnText = "فعال"
        Me.tsCheckNewerVersion.Size = New System.Drawing.Size(350, 24)
        Me.tsCheckNewerVersion.StyleController = Me.LayoutControl1
        Me.tsCheckNewerVersion.TabIndex = 11
        '
        'tsShowFilterRow
        '
        Me.tsShowFilterRow.Location = New System.Drawing.Point(29, 40)
        Me.tsShowFilterRow.Name = "tsShowFilterRow"
        Me.tsShowFilterRow.Properties.OffText = "غير فعال"
        Me.tsShowFilterRow.Properties.OnText = "فعال"
        Me.tsShowFilterRow.Size = New System.Drawing.Size(350, 24)
        Me.tsShowFilterRow.StyleController = Me.LayoutControl1
        Me.tsShowFilterRow.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem4, Me.lciActivateCallerID, Me.lciActivateCallerIDNote, Me.lciAutoDownload, Me.LayoutControlGroup11, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup1.Name = "لته"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(578, 460)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsShowFilterRow
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(558, 28)
        Me.LayoutControlItem2.Text = "نمایش ردیف جستجو و مرتبط سازی در فرم ها"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(201, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.tsCheckNewerVersion
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(558, 28)
        Me.LayoutControlItem4.Text = "بررسی جدیدترین نسخه "
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciActivateCallerID
        '
        Me.lciActivateCallerID.Control = Me.tsActivateCallerID
        Me.lciActivateCallerID.Location = New System.Drawing.Point(164, 112)
        Me.lciActivateCallerID.Name = "lciActivateCallerID"
        Me.lciActivateCallerID.Size = New System.Drawing.Size(394, 28)
        Me.lciActivateCallerID.Text = "فعال کردن شناسیایی و ضبط خودکار تماسها"
        Me.lciActivateCallerID.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciActivateCallerIDNote
        '
        Me.lciActivateCallerIDNote.Control = Me.LabelControl1
        Me.lciActivateCallerIDNote.Location = New System.Drawing.Point(0, 112)
        Me.lciActivateCallerIDNote.Name = "lciActivateCallerIDNote"
        Me.lciActivateCallerIDNote.Size = New System.Drawing.Size(164, 28)
        Me.lciActivateCallerIDNote.TextSize = New System.Drawing.Size(0, 0)
        Me.lciActivateCallerIDNote.TextVisible = False
        '
        'lciAutoDownload
        '
        Me.lciAutoDownload.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAutoDownload.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lciAutoDownload.Control = Me.tsDownloadNewerVersion
        Me.lciAutoDownload.Location = New System.Drawing.Point(0, 84)
        Me.lciAutoDownload.Name = "lciAutoDownload"
        Me.lciAutoDownload.Size = New System.Drawing.Size(558, 28)
        Me.lciAutoDownload.Text = "دانلود خودکار جدیدترین نسخه"
        Me.lciAutoDownload.TextSize = New System.Drawing.Size(201, 13)
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciReminder4IncomingCheques, Me.lciReminder4FinishedRents, Me.lciReminder4IssuedCheques, Me.lciReminder4RecurringCosts, Me.lciReminder4RecurringDues, Me.lciReminder4CalcMonthlyCharge, Me.lciReminder4MandatoryContracts, Me.lciReminder4ContractsExpiration, Me.lciReminder4ContractsServicesDelay, Me.lciReminder4LowInventory})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 140)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup11"
        Me.LayoutControlGroup11.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(558, 300)
        Me.LayoutControlGroup11.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup11.Text = "یادآور ها"
        '
        'lciReminder4IncomingCheques
        '
        Me.lciReminder4IncomingCheques.Control = Me.tsReminder4IncomingCheques
        Me.lciReminder4IncomingCheques.Location = New System.Drawing.Point(0, 28)
        Me.lciReminder4IncomingCheques.Name = "lciReminder4IncomingCheques"
        Me.lciReminder4IncomingCheques.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4IncomingCheques.Text = "فعال کردن یادآور چک های دریافتنی"
        Me.lciReminder4IncomingCheques.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4FinishedRents
        '
        Me.lciReminder4FinishedRents.Control = Me.tsReminder4FinishedRents
        Me.lciReminder4FinishedRents.Location = New System.Drawing.Point(0, 56)
        Me.lciReminder4FinishedRents.Name = "lciReminder4FinishedRents"
        Me.lciReminder4FinishedRents.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4FinishedRents.Text = "فعال کردن یادآور اجاره های پایان یافته"
        Me.lciReminder4FinishedRents.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4IssuedCheques
        '
        Me.lciReminder4IssuedCheques.Control = Me.tsReminder4IssuedCheques
        Me.lciReminder4IssuedCheques.Location = New System.Drawing.Point(0, 0)
        Me.lciReminder4IssuedCheques.Name = "lciReminder4IssuedCheques"
        Me.lciReminder4IssuedCheques.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4IssuedCheques.Text = "فعال کردن یادآور چک های پرداختنی "
        Me.lciReminder4IssuedCheques.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4RecurringCosts
        '
        Me.lciReminder4RecurringCosts.Control = Me.tsReminder4RecurringCosts
        Me.lciReminder4RecurringCosts.Location = New System.Drawing.Point(0, 112)
        Me.lciReminder4RecurringCosts.Name = "lciReminder4RecurringCosts"
        Me.lciReminder4RecurringCosts.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4RecurringCosts.Text = "فعال کردن یادآور هزینه های جاری"
        Me.lciReminder4RecurringCosts.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4RecurringDues
        '
        Me.lciReminder4RecurringDues.Control = Me.tsReminder4RecurringDues
        Me.lciReminder4RecurringDues.Location = New System.Drawing.Point(0, 140)
        Me.lciReminder4RecurringDues.Name = "lciReminder4RecurringDues"
        Me.lciReminder4RecurringDues.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4RecurringDues.Text = "فعال کردن یادآور حق عضویت های جاری"
        Me.lciReminder4RecurringDues.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4CalcMonthlyCharge
        '
        Me.lciReminder4CalcMonthlyCharge.Control = Me.tsReminder4CalcMonthlyCharge
        Me.lciReminder4CalcMonthlyCharge.Location = New System.Drawing.Point(0, 84)
        Me.lciReminder4CalcMonthlyCharge.Name = "lciReminder4CalcMonthlyCharge"
        Me.lciReminder4CalcMonthlyCharge.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4CalcMonthlyCharge.Text = "فعال کردن یادآور محاسبه عوارض ماهیانه"
        Me.lciReminder4CalcMonthlyCharge.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4MandatoryContracts
        '
        Me.lciReminder4MandatoryContracts.Control = Me.tsReminder4MandatoryContracts
        Me.lciReminder4MandatoryContracts.Location = New System.Drawing.Point(0, 168)
        Me.lciReminder4MandatoryContracts.Name = "lciReminder4MandatoryContracts"
        Me.lciReminder4MandatoryContracts.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4MandatoryContracts.Text = "فعال کردن یادآور قراردادهای اجباری"
        Me.lciReminder4MandatoryContracts.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4ContractsExpiration
        '
        Me.lciReminder4ContractsExpiration.Control = Me.tsReminder4ContractsExpiration
        Me.lciReminder4ContractsExpiration.Location = New System.Drawing.Point(0, 196)
        Me.lciReminder4ContractsExpiration.Name = "lciReminder4ContractsExpiration"
        Me.lciReminder4ContractsExpiration.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4ContractsExpiration.Text = "فعال کردن یادآور انقضای قرارداد"
        Me.lciReminder4ContractsExpiration.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4ContractsServicesDelay
        '
        Me.lciReminder4ContractsServicesDelay.Control = Me.tsReminder4ContractsServicesDelay
        Me.lciReminder4ContractsServicesDelay.Location = New System.Drawing.Point(0, 224)
        Me.lciReminder4ContractsServicesDelay.Name = "lciReminder4ContractsServicesDelay"
        Me.lciReminder4ContractsServicesDelay.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4ContractsServicesDelay.Text = "فعال کردن یادآور تاخیر خدمات وابسته به قرارداد ها"
        Me.lciReminder4ContractsServicesDelay.TextSize = New System.Drawing.Size(201, 13)
        '
        'lciReminder4LowInventory
        '
        Me.lciReminder4LowInventory.Control = Me.tsReminder4LowInventory
        Me.lciReminder4LowInventory.Location = New System.Drawing.Point(0, 252)
        Me.lciReminder4LowInventory.Name = "lciReminder4LowInventory"
        Me.lciReminder4LowInventory.Size = New System.Drawing.Size(556, 28)
        Me.lciReminder4LowInventory.Text = "فعال کردن یادآور موجودی کم"
        Me.lciReminder4LowInventory.TextSize = New System.Drawing.Size(201, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tsRememberReportsStartDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(558, 28)
        Me.LayoutControlItem1.Text = "ذخیره خودکار تاریخ شروع گزارشات"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(201, 13)
        '
        'TimerPOSResponse
        '
        Me.TimerPOSResponse.Interval = 10000
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl2)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(251, 466)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "تست شماره پیروزمندانه ثبت شد"
        '
        'mngSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(710, 507)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngSetting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تنظیمات"
        CType(Me.txtComplexCashier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplexName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPageMain.ResumeLayout(False)
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl6.ResumeLayout(False)
        CType(Me.rdgrpRemainigCalcMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowContactDetailsInMainWindow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowKalamBozorgan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowMonthCalendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowChartAndDataInMainWindow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsAlwaysShowMainDockPanels.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.tsSendDocuments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCloudServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsBackupInCloud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtAutoBackupfilecount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsUseUnlimitBackup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnedtAutoBackupPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsAutoBackup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgBackupAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNumberOfFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgBackupInCloud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciBackupInCloudToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageWeb.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.tsConnectToHTTPS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSyncOnlinePaymentConfirm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEditOnlinePaymentHelp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSyncWithWebManuallyConfirm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSyncWithWebPeriodically.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSyncWithWebAutomatically.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebServiceUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPagePOS.ResumeLayout(False)
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl7.ResumeLayout(False)
        CType(Me.cmbPOSSpeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSReceiver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPOSBANPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPOSCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpPOSConnectionType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPayOnlyWithPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCOMPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciIranKish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPOSBANCancelWait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCOMPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPOSBANPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPOSSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsReminder4LowInventory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4ContractsServicesDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4ContractsExpiration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4MandatoryContracts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4CalcMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4RecurringDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4RecurringCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsRememberReportsStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4IssuedCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4IncomingCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReminder4FinishedRents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsDownloadNewerVersion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsActivateCallerID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckNewerVersion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciActivateCallerID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciActivateCallerIDNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoDownload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4IncomingCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4FinishedRents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4IssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4RecurringCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4RecurringDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4CalcMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4MandatoryContracts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4ContractsExpiration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4ContractsServicesDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciReminder4LowInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
