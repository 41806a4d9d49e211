' The designer code of mngSMSSettings, which no piece of the form held: its constructor, Dispose
' and InitializeComponent, built from the controls its pieces declare and the way its code uses them.
Partial Class mngSMSSettings
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPagePanelSettings = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPageGSMModem = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPageAvanak = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPageAutoSend = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.cmbSMSPanelSendMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtSenderNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgWebService = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtWebServiceURL = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtAccessKey = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgURL = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtURLBase = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLUsername = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLSender = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLTo = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLText = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLAdditional = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtURLPatternBase = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternAccessKey = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternCode = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternParameterPrePostFix = New DevExpress.XtraEditors.TextEdit()
        Me.lciParameterPrePostFix = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternFrom = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternTo = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtURLPatternAdditional = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkPanelReturnsSMSID = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnFarazSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem51 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.HyperLinkEditSMSPanelHelp = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpSerialPortSettings = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPort = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBaudRate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDataBits = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbParity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbStopBits = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFlowControl = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDeliveryReport = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnTest = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.hyprPhoneModemcpl = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HyperLinkEditModem = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtAvanakUsername = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtAvanakPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.HyperLinkEditAvanak = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.cmbSendMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnDefaultTemplates = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem52 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tsSendSMSAfterRecMoney = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendRecMoney = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextRecMoney = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternRecMoney = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkSendAfterSaveOnlinePayment = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem50 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnSetForSavabegh = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem59 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tsSendSMSAfterAddOwner = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAddOwner = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAddOwner = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAddOwner = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tsSendSMSAfterAddTenant = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAddTenant = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAddTenant = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAddTenant = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringMonthlyChrarge = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingMonthlyCharge = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingMonthlyCharge = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringManualDues = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingManualDues = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingManualDues = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingManualDues = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringDuesFromExcel = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingDuesFromExcel = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingDuesFromExcel = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringRecurringDues = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingRecurringDues = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingRecurringDues = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem45 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingRecurringDues = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringPenalties = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem47 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingPenalties = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingPenalties = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem48 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingPenalties = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem49 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringDuesDevidedByParams = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem53 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem54 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingDuesDevidedByParams = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem55 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem56 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlItem57 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPatternAfterInsertingDuesDevidedByUsage = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem58 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSMSPanelSendMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgWebService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebServiceURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccessKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgURL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLSender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLAdditional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternAccessKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternParameterPrePostFix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciParameterPrePostFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtURLPatternAdditional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPanelReturnsSMSID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEditSMSPanelHelp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSerialPortSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBaudRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDataBits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbParity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStopBits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFlowControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDeliveryReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hyprPhoneModemcpl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEditModem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAvanakUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAvanakPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEditAvanak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSendMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterRecMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendRecMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextRecMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternRecMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSendAfterSaveOnlinePayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterAddOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAddOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAddOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAddOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterAddTenant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAddTenant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAddTenant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAddTenant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringMonthlyChrarge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringManualDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingManualDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingManualDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingManualDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingDuesFromExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringRecurringDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingRecurringDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingRecurringDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingRecurringDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringPenalties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingPenalties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingPenalties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingPenalties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingDuesDevidedbyParams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPatternAfterInsertingDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPagePanelSettings.SuspendLayout()
        Me.TabNavigationPageGSMModem.SuspendLayout()
        Me.TabNavigationPageAvanak.SuspendLayout()
        Me.TabNavigationPageAutoSend.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.grpSerialPortSettings.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.LayoutControl2.SuspendLayout()
        Me.LayoutControl3.SuspendLayout()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPagePanelSettings)
        Me.TabPane1.Controls.Add(Me.TabNavigationPageGSMModem)
        Me.TabPane1.Controls.Add(Me.TabNavigationPageAvanak)
        Me.TabPane1.Controls.Add(Me.TabNavigationPageAutoSend)
        Me.TabPane1.Location = New System.Drawing.Point(12, 12)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPagePanelSettings, Me.TabNavigationPageGSMModem, Me.TabNavigationPageAvanak, Me.TabNavigationPageAutoSend})
        Me.TabPane1.RegularSize = New System.Drawing.Size(736, 530)
        Me.TabPane1.SelectedPage = Me.TabNavigationPagePanelSettings
        Me.TabPane1.Size = New System.Drawing.Size(736, 530)
        Me.TabPane1.TabIndex = 0
        '
        'TabNavigationPagePanelSettings
        '
        Me.TabNavigationPagePanelSettings.Caption = "پنل پیامک"
        Me.TabNavigationPagePanelSettings.Name = "TabNavigationPagePanelSettings"
        Me.TabNavigationPagePanelSettings.Size = New System.Drawing.Size(718, 485)
        Me.TabNavigationPagePanelSettings.Controls.Add(Me.LayoutControl1)
        '
        'TabNavigationPageGSMModem
        '
        Me.TabNavigationPageGSMModem.Caption = "مودم GSM"
        Me.TabNavigationPageGSMModem.Name = "TabNavigationPageGSMModem"
        Me.TabNavigationPageGSMModem.Size = New System.Drawing.Size(718, 485)
        Me.TabNavigationPageGSMModem.Controls.Add(Me.grpSerialPortSettings)
        Me.TabNavigationPageGSMModem.Controls.Add(Me.GroupControl1)
        '
        'TabNavigationPageAvanak
        '
        Me.TabNavigationPageAvanak.Caption = "آوانک"
        Me.TabNavigationPageAvanak.Name = "TabNavigationPageAvanak"
        Me.TabNavigationPageAvanak.Size = New System.Drawing.Size(718, 485)
        Me.TabNavigationPageAvanak.Controls.Add(Me.LayoutControl2)
        '
        'TabNavigationPageAutoSend
        '
        Me.TabNavigationPageAutoSend.Caption = "ارسال خودکار"
        Me.TabNavigationPageAutoSend.Name = "TabNavigationPageAutoSend"
        Me.TabNavigationPageAutoSend.Size = New System.Drawing.Size(718, 485)
        Me.TabNavigationPageAutoSend.Controls.Add(Me.LayoutControl3)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        Me.LayoutControl1.Controls.Add(Me.cmbSMSPanelSendMethod)
        Me.LayoutControl1.Controls.Add(Me.txtSenderNumber)
        Me.LayoutControl1.Controls.Add(Me.txtWebServiceURL)
        Me.LayoutControl1.Controls.Add(Me.txtUsername)
        Me.LayoutControl1.Controls.Add(Me.txtPassword)
        Me.LayoutControl1.Controls.Add(Me.txtAccessKey)
        Me.LayoutControl1.Controls.Add(Me.txtURLBase)
        Me.LayoutControl1.Controls.Add(Me.txtURLUsername)
        Me.LayoutControl1.Controls.Add(Me.txtURLPassword)
        Me.LayoutControl1.Controls.Add(Me.txtURLSender)
        Me.LayoutControl1.Controls.Add(Me.txtURLTo)
        Me.LayoutControl1.Controls.Add(Me.txtURLText)
        Me.LayoutControl1.Controls.Add(Me.txtURLAdditional)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternBase)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternAccessKey)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternCode)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternParameterPrePostFix)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternFrom)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternTo)
        Me.LayoutControl1.Controls.Add(Me.txtURLPatternAdditional)
        Me.LayoutControl1.Controls.Add(Me.chkPanelReturnsSMSID)
        Me.LayoutControl1.Controls.Add(Me.btnFarazSMS)
        Me.LayoutControl1.Controls.Add(Me.HyperLinkEditSMSPanelHelp)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem4, Me.lcgWebService, Me.lcgURL, Me.LayoutControlGroup3, Me.LayoutControlItem24, Me.LayoutControlItem51, Me.LayoutControlItem5, Me.EmptySpaceItem1})
        '
        'cmbSMSPanelSendMethod
        '
        Me.cmbSMSPanelSendMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSMSPanelSendMethod.Properties.Items.AddRange(New Object() {"وب سرویس", "URL"})
        Me.cmbSMSPanelSendMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSMSPanelSendMethod.Location = New System.Drawing.Point(10, 10)
        Me.cmbSMSPanelSendMethod.Name = "cmbSMSPanelSendMethod"
        Me.cmbSMSPanelSendMethod.Size = New System.Drawing.Size(208, 22)
        Me.cmbSMSPanelSendMethod.TabIndex = 2
        Me.cmbSMSPanelSendMethod.SelectedIndex = 0
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.cmbSMSPanelSendMethod
        Me.LayoutControlItem13.Location = New System.Drawing.Point(8, 8)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem13.Text = "روش ارسال پنل"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtSenderNumber
        '
        Me.txtSenderNumber.Location = New System.Drawing.Point(360, 10)
        Me.txtSenderNumber.Name = "txtSenderNumber"
        Me.txtSenderNumber.Size = New System.Drawing.Size(208, 22)
        Me.txtSenderNumber.TabIndex = 3
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtSenderNumber
        Me.LayoutControlItem4.Location = New System.Drawing.Point(358, 8)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem4.Text = "شماره فرستنده"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgWebService
        '
        Me.lcgWebService.Location = New System.Drawing.Point(8, 40)
        Me.lcgWebService.Name = "lcgWebService"
        Me.lcgWebService.Size = New System.Drawing.Size(692, 112)
        Me.lcgWebService.Text = "وب سرویس"
        Me.lcgWebService.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem18})
        '
        'txtWebServiceURL
        '
        Me.txtWebServiceURL.Location = New System.Drawing.Point(14, 66)
        Me.txtWebServiceURL.Name = "txtWebServiceURL"
        Me.txtWebServiceURL.Size = New System.Drawing.Size(550, 22)
        Me.txtWebServiceURL.TabIndex = 4
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtWebServiceURL
        Me.LayoutControlItem1.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(684, 26)
        Me.LayoutControlItem1.Text = "آدرس وب سرویس"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(356, 92)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(204, 22)
        Me.txtUsername.TabIndex = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtUsername
        Me.LayoutControlItem2.Location = New System.Drawing.Point(346, 50)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem2.Text = "نام کاربری"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtPassword
        '
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Location = New System.Drawing.Point(14, 92)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(204, 22)
        Me.txtPassword.TabIndex = 6
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtPassword
        Me.LayoutControlItem3.Location = New System.Drawing.Point(4, 50)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem3.Text = "رمز عبور"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtAccessKey
        '
        Me.txtAccessKey.Location = New System.Drawing.Point(14, 118)
        Me.txtAccessKey.Name = "txtAccessKey"
        Me.txtAccessKey.Size = New System.Drawing.Size(550, 22)
        Me.txtAccessKey.TabIndex = 7
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtAccessKey
        Me.LayoutControlItem18.Location = New System.Drawing.Point(4, 76)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(684, 26)
        Me.LayoutControlItem18.Text = "کلید دسترسی"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgURL
        '
        Me.lcgURL.Location = New System.Drawing.Point(8, 40)
        Me.lcgURL.Name = "lcgURL"
        Me.lcgURL.Size = New System.Drawing.Size(692, 138)
        Me.lcgURL.Text = "ارسال با URL"
        Me.lcgURL.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgURL.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem14, Me.LayoutControlItem12, Me.LayoutControlItem15, Me.LayoutControlItem16})
        '
        'txtURLBase
        '
        Me.txtURLBase.Location = New System.Drawing.Point(14, 66)
        Me.txtURLBase.Name = "txtURLBase"
        Me.txtURLBase.Size = New System.Drawing.Size(550, 22)
        Me.txtURLBase.TabIndex = 8
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtURLBase
        Me.LayoutControlItem11.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(684, 26)
        Me.LayoutControlItem11.Text = "آدرس پایه"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLUsername
        '
        Me.txtURLUsername.Location = New System.Drawing.Point(356, 92)
        Me.txtURLUsername.Name = "txtURLUsername"
        Me.txtURLUsername.Size = New System.Drawing.Size(204, 22)
        Me.txtURLUsername.TabIndex = 9
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtURLUsername
        Me.LayoutControlItem9.Location = New System.Drawing.Point(346, 50)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem9.Text = "پارامتر نام کاربری"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPassword
        '
        Me.txtURLPassword.Location = New System.Drawing.Point(14, 92)
        Me.txtURLPassword.Name = "txtURLPassword"
        Me.txtURLPassword.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPassword.TabIndex = 10
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtURLPassword
        Me.LayoutControlItem10.Location = New System.Drawing.Point(4, 50)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem10.Text = "پارامتر رمز عبور"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLSender
        '
        Me.txtURLSender.Location = New System.Drawing.Point(356, 118)
        Me.txtURLSender.Name = "txtURLSender"
        Me.txtURLSender.Size = New System.Drawing.Size(204, 22)
        Me.txtURLSender.TabIndex = 11
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtURLSender
        Me.LayoutControlItem14.Location = New System.Drawing.Point(346, 76)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem14.Text = "پارامتر فرستنده"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLTo
        '
        Me.txtURLTo.Location = New System.Drawing.Point(14, 118)
        Me.txtURLTo.Name = "txtURLTo"
        Me.txtURLTo.Size = New System.Drawing.Size(204, 22)
        Me.txtURLTo.TabIndex = 12
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtURLTo
        Me.LayoutControlItem12.Location = New System.Drawing.Point(4, 76)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem12.Text = "پارامتر گیرنده"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLText
        '
        Me.txtURLText.Location = New System.Drawing.Point(356, 144)
        Me.txtURLText.Name = "txtURLText"
        Me.txtURLText.Size = New System.Drawing.Size(204, 22)
        Me.txtURLText.TabIndex = 13
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtURLText
        Me.LayoutControlItem15.Location = New System.Drawing.Point(346, 102)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem15.Text = "پارامتر متن"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLAdditional
        '
        Me.txtURLAdditional.Location = New System.Drawing.Point(14, 144)
        Me.txtURLAdditional.Name = "txtURLAdditional"
        Me.txtURLAdditional.Size = New System.Drawing.Size(204, 22)
        Me.txtURLAdditional.TabIndex = 14
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.txtURLAdditional
        Me.LayoutControlItem16.Location = New System.Drawing.Point(4, 102)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem16.Text = "پارامترهای دیگر"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(120, 16)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(8, 184)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(692, 138)
        Me.LayoutControlGroup3.Text = "ارسال با الگو"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem20, Me.LayoutControlItem19, Me.LayoutControlItem17, Me.lciParameterPrePostFix, Me.LayoutControlItem22, Me.LayoutControlItem21, Me.LayoutControlItem23})
        '
        'txtURLPatternBase
        '
        Me.txtURLPatternBase.Location = New System.Drawing.Point(14, 210)
        Me.txtURLPatternBase.Name = "txtURLPatternBase"
        Me.txtURLPatternBase.Size = New System.Drawing.Size(550, 22)
        Me.txtURLPatternBase.TabIndex = 15
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtURLPatternBase
        Me.LayoutControlItem20.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(684, 26)
        Me.LayoutControlItem20.Text = "آدرس پایه الگو"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternAccessKey
        '
        Me.txtURLPatternAccessKey.Location = New System.Drawing.Point(356, 236)
        Me.txtURLPatternAccessKey.Name = "txtURLPatternAccessKey"
        Me.txtURLPatternAccessKey.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternAccessKey.TabIndex = 16
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.txtURLPatternAccessKey
        Me.LayoutControlItem19.Location = New System.Drawing.Point(346, 50)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem19.Text = "پارامتر کلید دسترسی"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternCode
        '
        Me.txtURLPatternCode.Location = New System.Drawing.Point(14, 236)
        Me.txtURLPatternCode.Name = "txtURLPatternCode"
        Me.txtURLPatternCode.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternCode.TabIndex = 17
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.txtURLPatternCode
        Me.LayoutControlItem17.Location = New System.Drawing.Point(4, 50)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem17.Text = "پارامتر کد الگو"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternParameterPrePostFix
        '
        Me.txtURLPatternParameterPrePostFix.Location = New System.Drawing.Point(356, 262)
        Me.txtURLPatternParameterPrePostFix.Name = "txtURLPatternParameterPrePostFix"
        Me.txtURLPatternParameterPrePostFix.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternParameterPrePostFix.TabIndex = 18
        '
        'lciParameterPrePostFix
        '
        Me.lciParameterPrePostFix.Control = Me.txtURLPatternParameterPrePostFix
        Me.lciParameterPrePostFix.Location = New System.Drawing.Point(346, 76)
        Me.lciParameterPrePostFix.Name = "lciParameterPrePostFix"
        Me.lciParameterPrePostFix.Size = New System.Drawing.Size(338, 26)
        Me.lciParameterPrePostFix.Text = "نشانه دو سوی پارامتر"
        Me.lciParameterPrePostFix.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternFrom
        '
        Me.txtURLPatternFrom.Location = New System.Drawing.Point(14, 262)
        Me.txtURLPatternFrom.Name = "txtURLPatternFrom"
        Me.txtURLPatternFrom.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternFrom.TabIndex = 19
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.txtURLPatternFrom
        Me.LayoutControlItem22.Location = New System.Drawing.Point(4, 76)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem22.Text = "پارامتر فرستنده"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternTo
        '
        Me.txtURLPatternTo.Location = New System.Drawing.Point(356, 288)
        Me.txtURLPatternTo.Name = "txtURLPatternTo"
        Me.txtURLPatternTo.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternTo.TabIndex = 20
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtURLPatternTo
        Me.LayoutControlItem21.Location = New System.Drawing.Point(346, 102)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem21.Text = "پارامتر گیرنده"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtURLPatternAdditional
        '
        Me.txtURLPatternAdditional.Location = New System.Drawing.Point(14, 288)
        Me.txtURLPatternAdditional.Name = "txtURLPatternAdditional"
        Me.txtURLPatternAdditional.Size = New System.Drawing.Size(204, 22)
        Me.txtURLPatternAdditional.TabIndex = 21
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtURLPatternAdditional
        Me.LayoutControlItem23.Location = New System.Drawing.Point(4, 102)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(338, 26)
        Me.LayoutControlItem23.Text = "پارامترهای دیگر"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(120, 16)
        '
        'chkPanelReturnsSMSID
        '
        Me.chkPanelReturnsSMSID.Properties.Caption = "پنل شناسه پیامک را برمی گرداند"
        Me.chkPanelReturnsSMSID.Location = New System.Drawing.Point(10, 330)
        Me.chkPanelReturnsSMSID.Name = "chkPanelReturnsSMSID"
        Me.chkPanelReturnsSMSID.Size = New System.Drawing.Size(338, 22)
        Me.chkPanelReturnsSMSID.TabIndex = 22
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.chkPanelReturnsSMSID
        Me.LayoutControlItem24.Location = New System.Drawing.Point(8, 328)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'btnFarazSMS
        '
        Me.btnFarazSMS.Text = "تنظیمات پنل فراز اس ام اس"
        Me.btnFarazSMS.Location = New System.Drawing.Point(360, 330)
        Me.btnFarazSMS.Name = "btnFarazSMS"
        Me.btnFarazSMS.Size = New System.Drawing.Size(338, 26)
        Me.btnFarazSMS.TabIndex = 23
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.btnFarazSMS
        Me.LayoutControlItem51.Location = New System.Drawing.Point(358, 328)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(342, 30)
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextVisible = False
        '
        'HyperLinkEditSMSPanelHelp
        '
        Me.HyperLinkEditSMSPanelHelp.EditValue = "راهنمای پنل های پیامک"
        Me.HyperLinkEditSMSPanelHelp.Location = New System.Drawing.Point(10, 364)
        Me.HyperLinkEditSMSPanelHelp.Name = "HyperLinkEditSMSPanelHelp"
        Me.HyperLinkEditSMSPanelHelp.Size = New System.Drawing.Size(338, 22)
        Me.HyperLinkEditSMSPanelHelp.TabIndex = 24
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.HyperLinkEditSMSPanelHelp
        Me.LayoutControlItem5.Location = New System.Drawing.Point(8, 362)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(358, 362)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(342, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "پورت"
        Me.LabelControl1.Location = New System.Drawing.Point(300, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl1.TabIndex = 25
        '
        'grpSerialPortSettings
        '
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl1)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbPort)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl2)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbBaudRate)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl3)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbDataBits)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl4)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbParity)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl5)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbStopBits)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl6)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbFlowControl)
        Me.grpSerialPortSettings.Controls.Add(Me.LabelControl8)
        Me.grpSerialPortSettings.Controls.Add(Me.cmbDeliveryReport)
        Me.grpSerialPortSettings.Controls.Add(Me.btnTest)
        Me.grpSerialPortSettings.Controls.Add(Me.lblMessage)
        Me.grpSerialPortSettings.Location = New System.Drawing.Point(310, 8)
        Me.grpSerialPortSettings.Name = "grpSerialPortSettings"
        Me.grpSerialPortSettings.Size = New System.Drawing.Size(400, 300)
        Me.grpSerialPortSettings.TabIndex = 0
        Me.grpSerialPortSettings.Text = "تنظیمات درگاه سریال"
        '
        'cmbPort
        '
        Me.cmbPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPort.Location = New System.Drawing.Point(10, 32)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(280, 22)
        Me.cmbPort.TabIndex = 26
        '
        'LabelControl2
        '
        Me.LabelControl2.Text = "سرعت"
        Me.LabelControl2.Location = New System.Drawing.Point(300, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl2.TabIndex = 27
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBaudRate.Properties.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(10, 64)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(280, 22)
        Me.cmbBaudRate.TabIndex = 28
        '
        'LabelControl3
        '
        Me.LabelControl3.Text = "بیت داده"
        Me.LabelControl3.Location = New System.Drawing.Point(300, 99)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl3.TabIndex = 29
        '
        'cmbDataBits
        '
        Me.cmbDataBits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDataBits.Properties.Items.AddRange(New Object() {"7", "8"})
        Me.cmbDataBits.Location = New System.Drawing.Point(10, 96)
        Me.cmbDataBits.Name = "cmbDataBits"
        Me.cmbDataBits.Size = New System.Drawing.Size(280, 22)
        Me.cmbDataBits.TabIndex = 30
        '
        'LabelControl4
        '
        Me.LabelControl4.Text = "توازن"
        Me.LabelControl4.Location = New System.Drawing.Point(300, 131)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl4.TabIndex = 31
        '
        'cmbParity
        '
        Me.cmbParity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbParity.Properties.Items.AddRange(New Object() {"None", "Odd", "Even", "Mark", "Space"})
        Me.cmbParity.Location = New System.Drawing.Point(10, 128)
        Me.cmbParity.Name = "cmbParity"
        Me.cmbParity.Size = New System.Drawing.Size(280, 22)
        Me.cmbParity.TabIndex = 32
        '
        'LabelControl5
        '
        Me.LabelControl5.Text = "بیت توقف"
        Me.LabelControl5.Location = New System.Drawing.Point(300, 163)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl5.TabIndex = 33
        '
        'cmbStopBits
        '
        Me.cmbStopBits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStopBits.Properties.Items.AddRange(New Object() {"None", "One", "Two", "OnePointFive"})
        Me.cmbStopBits.Location = New System.Drawing.Point(10, 160)
        Me.cmbStopBits.Name = "cmbStopBits"
        Me.cmbStopBits.Size = New System.Drawing.Size(280, 22)
        Me.cmbStopBits.TabIndex = 34
        '
        'LabelControl6
        '
        Me.LabelControl6.Text = "کنترل جریان"
        Me.LabelControl6.Location = New System.Drawing.Point(300, 195)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl6.TabIndex = 35
        '
        'cmbFlowControl
        '
        Me.cmbFlowControl.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFlowControl.Properties.Items.AddRange(New Object() {"None", "XOnXOff", "RequestToSend", "RequestToSendXOnXOff"})
        Me.cmbFlowControl.Location = New System.Drawing.Point(10, 192)
        Me.cmbFlowControl.Name = "cmbFlowControl"
        Me.cmbFlowControl.Size = New System.Drawing.Size(280, 22)
        Me.cmbFlowControl.TabIndex = 36
        '
        'LabelControl8
        '
        Me.LabelControl8.Text = "گزارش تحویل"
        Me.LabelControl8.Location = New System.Drawing.Point(300, 227)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl8.TabIndex = 37
        '
        'cmbDeliveryReport
        '
        Me.cmbDeliveryReport.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDeliveryReport.Properties.Items.AddRange(New Object() {"Standard", "None"})
        Me.cmbDeliveryReport.Location = New System.Drawing.Point(10, 224)
        Me.cmbDeliveryReport.Name = "cmbDeliveryReport"
        Me.cmbDeliveryReport.Size = New System.Drawing.Size(280, 22)
        Me.cmbDeliveryReport.TabIndex = 38
        '
        'btnTest
        '
        Me.btnTest.Text = "آزمایش"
        Me.btnTest.Location = New System.Drawing.Point(10, 260)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(100, 28)
        Me.btnTest.TabIndex = 39
        '
        'lblMessage
        '
        Me.lblMessage.Text = ""
        Me.lblMessage.Location = New System.Drawing.Point(120, 266)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(270, 16)
        Me.lblMessage.TabIndex = 40
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(200, 32)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(80, 80)
        Me.PictureEdit1.TabIndex = 41
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.hyprPhoneModemcpl)
        Me.GroupControl1.Controls.Add(Me.HyperLinkEditModem)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(294, 300)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "مودم"
        '
        'LabelControl7
        '
        Me.LabelControl7.Text = "تنظیمات مودم و تلفن ویندوز"
        Me.LabelControl7.Location = New System.Drawing.Point(10, 32)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(180, 32)
        Me.LabelControl7.TabIndex = 42
        '
        'hyprPhoneModemcpl
        '
        Me.hyprPhoneModemcpl.EditValue = "Phone and Modem"
        Me.hyprPhoneModemcpl.Location = New System.Drawing.Point(10, 70)
        Me.hyprPhoneModemcpl.Name = "hyprPhoneModemcpl"
        Me.hyprPhoneModemcpl.Size = New System.Drawing.Size(180, 22)
        Me.hyprPhoneModemcpl.TabIndex = 43
        '
        'HyperLinkEditModem
        '
        Me.HyperLinkEditModem.EditValue = "راهنمای اتصال مودم"
        Me.HyperLinkEditModem.Location = New System.Drawing.Point(10, 100)
        Me.HyperLinkEditModem.Name = "HyperLinkEditModem"
        Me.HyperLinkEditModem.Size = New System.Drawing.Size(180, 22)
        Me.HyperLinkEditModem.TabIndex = 44
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControl2.TabIndex = 45
        Me.LayoutControl2.Text = "LayoutControl2"
        Me.LayoutControl2.Controls.Add(Me.txtAvanakUsername)
        Me.LayoutControl2.Controls.Add(Me.txtAvanakPassword)
        Me.LayoutControl2.Controls.Add(Me.HyperLinkEditAvanak)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2})
        '
        'txtAvanakUsername
        '
        Me.txtAvanakUsername.Location = New System.Drawing.Point(10, 10)
        Me.txtAvanakUsername.Name = "txtAvanakUsername"
        Me.txtAvanakUsername.Size = New System.Drawing.Size(208, 22)
        Me.txtAvanakUsername.TabIndex = 46
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtAvanakUsername
        Me.LayoutControlItem6.Location = New System.Drawing.Point(8, 8)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem6.Text = "نام کاربری"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(120, 16)
        '
        'txtAvanakPassword
        '
        Me.txtAvanakPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAvanakPassword.Location = New System.Drawing.Point(360, 10)
        Me.txtAvanakPassword.Name = "txtAvanakPassword"
        Me.txtAvanakPassword.Size = New System.Drawing.Size(208, 22)
        Me.txtAvanakPassword.TabIndex = 47
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtAvanakPassword
        Me.LayoutControlItem7.Location = New System.Drawing.Point(358, 8)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem7.Text = "رمز عبور"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(120, 16)
        '
        'HyperLinkEditAvanak
        '
        Me.HyperLinkEditAvanak.EditValue = "راهنمای آوانک"
        Me.HyperLinkEditAvanak.Location = New System.Drawing.Point(10, 42)
        Me.HyperLinkEditAvanak.Name = "HyperLinkEditAvanak"
        Me.HyperLinkEditAvanak.Size = New System.Drawing.Size(338, 22)
        Me.HyperLinkEditAvanak.TabIndex = 48
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.HyperLinkEditAvanak
        Me.LayoutControlItem8.Location = New System.Drawing.Point(8, 40)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(358, 40)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(342, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.AllowCustomization = False
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControl3.TabIndex = 49
        Me.LayoutControl3.Text = "LayoutControl3"
        Me.LayoutControl3.Controls.Add(Me.cmbSendMethod)
        Me.LayoutControl3.Controls.Add(Me.btnDefaultTemplates)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterRecMoney)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextRecMoney)
        Me.LayoutControl3.Controls.Add(Me.btnPatternRecMoney)
        Me.LayoutControl3.Controls.Add(Me.chkSendAfterSaveOnlinePayment)
        Me.LayoutControl3.Controls.Add(Me.btnSetForSavabegh)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterAddOwner)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAddOwner)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAddOwner)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterAddTenant)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAddTenant)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAddTenant)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringMonthlyChrarge)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingMonthlyCharge)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingMonthlyCharge)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringManualDues)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingManualDues)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingManualDues)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringDuesFromExcel)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingDuesFromExcel)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingDuesFromExcel)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringRecurringDues)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingRecurringDues)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingRecurringDues)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringPenalties)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingPenalties)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingPenalties)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringDuesDevidedByParams)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingDuesDevidedByParams)
        Me.LayoutControl3.Controls.Add(Me.tsSendSMSAfterInsteringDuesDevidedByUsage)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage)
        Me.LayoutControl3.Controls.Add(Me.btnPatternAfterInsertingDuesDevidedByUsage)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(718, 485)
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem25, Me.LayoutControlItem52, Me.EmptySpaceItem3, Me.LayoutControlItem26, Me.lcgAutoSendRecMoney, Me.LayoutControlItem29, Me.lcgAutoSendAddOwner, Me.LayoutControlItem32, Me.lcgAutoSendAddTenant, Me.LayoutControlItem35, Me.lcgAutoSendAfterInsertingMonthlyCharge, Me.LayoutControlItem38, Me.lcgAutoSendAfterInsertingManualDues, Me.LayoutControlItem41, Me.lcgAutoSendAfterInsertingDuesFromExcel, Me.LayoutControlItem44, Me.lcgAutoSendAfterInsertingRecurringDues, Me.LayoutControlItem47, Me.lcgAutoSendAfterInsertingPenalties, Me.LayoutControlItem53, Me.lcgAutoSendAfterInsertingDuesDevidedbyParams, Me.LayoutControlItem56, Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage})
        '
        'cmbSendMethod
        '
        Me.cmbSendMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSendMethod.Properties.Items.AddRange(New Object() {"WebService", "GSMModem", "Avanak"})
        Me.cmbSendMethod.Location = New System.Drawing.Point(10, 10)
        Me.cmbSendMethod.Name = "cmbSendMethod"
        Me.cmbSendMethod.Size = New System.Drawing.Size(208, 22)
        Me.cmbSendMethod.TabIndex = 50
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.cmbSendMethod
        Me.LayoutControlItem25.Location = New System.Drawing.Point(8, 8)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(342, 26)
        Me.LayoutControlItem25.Text = "روش ارسال"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnDefaultTemplates
        '
        Me.btnDefaultTemplates.Text = "متن های پیش فرض"
        Me.btnDefaultTemplates.Location = New System.Drawing.Point(360, 10)
        Me.btnDefaultTemplates.Name = "btnDefaultTemplates"
        Me.btnDefaultTemplates.Size = New System.Drawing.Size(166, 26)
        Me.btnDefaultTemplates.TabIndex = 51
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.btnDefaultTemplates
        Me.LayoutControlItem52.Location = New System.Drawing.Point(358, 8)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(170, 30)
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem52.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(530, 8)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(170, 30)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'tsSendSMSAfterRecMoney
        '
        Me.tsSendSMSAfterRecMoney.Properties.OffText = "خیر"
        Me.tsSendSMSAfterRecMoney.Properties.OnText = "بله"
        Me.tsSendSMSAfterRecMoney.Location = New System.Drawing.Point(10, 46)
        Me.tsSendSMSAfterRecMoney.Name = "tsSendSMSAfterRecMoney"
        Me.tsSendSMSAfterRecMoney.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterRecMoney.TabIndex = 52
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.tsSendSMSAfterRecMoney
        Me.LayoutControlItem26.Location = New System.Drawing.Point(8, 44)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem26.Text = "ارسال پیامک پس از دریافت وجه"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendRecMoney
        '
        Me.lcgAutoSendRecMoney.Location = New System.Drawing.Point(8, 74)
        Me.lcgAutoSendRecMoney.Name = "lcgAutoSendRecMoney"
        Me.lcgAutoSendRecMoney.Size = New System.Drawing.Size(692, 120)
        Me.lcgAutoSendRecMoney.Text = "پیامک پس از دریافت وجه"
        Me.lcgAutoSendRecMoney.Enabled = False
        Me.lcgAutoSendRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendRecMoney.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlItem50, Me.LayoutControlItem59, Me.EmptySpaceItem4})
        '
        'MemoExEditSMSTextRecMoney
        '
        Me.MemoExEditSMSTextRecMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextRecMoney.Location = New System.Drawing.Point(14, 100)
        Me.MemoExEditSMSTextRecMoney.Name = "MemoExEditSMSTextRecMoney"
        Me.MemoExEditSMSTextRecMoney.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextRecMoney.TabIndex = 53
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.MemoExEditSMSTextRecMoney
        Me.LayoutControlItem27.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem27.Text = "متن پیامک"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternRecMoney
        '
        Me.btnPatternRecMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternRecMoney.Location = New System.Drawing.Point(14, 130)
        Me.btnPatternRecMoney.Name = "btnPatternRecMoney"
        Me.btnPatternRecMoney.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternRecMoney.TabIndex = 54
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.btnPatternRecMoney
        Me.LayoutControlItem28.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem28.Text = "کد الگو"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(120, 16)
        '
        'chkSendAfterSaveOnlinePayment
        '
        Me.chkSendAfterSaveOnlinePayment.Properties.Caption = "ارسال پس از ثبت پرداخت اینترنتی"
        Me.chkSendAfterSaveOnlinePayment.Location = New System.Drawing.Point(356, 130)
        Me.chkSendAfterSaveOnlinePayment.Name = "chkSendAfterSaveOnlinePayment"
        Me.chkSendAfterSaveOnlinePayment.Size = New System.Drawing.Size(334, 26)
        Me.chkSendAfterSaveOnlinePayment.TabIndex = 55
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.chkSendAfterSaveOnlinePayment
        Me.LayoutControlItem50.Location = New System.Drawing.Point(346, 54)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem50.TextVisible = False
        '
        'btnSetForSavabegh
        '
        Me.btnSetForSavabegh.Text = "ذخیره برای سوابق دریافت"
        Me.btnSetForSavabegh.Location = New System.Drawing.Point(14, 160)
        Me.btnSetForSavabegh.Name = "btnSetForSavabegh"
        Me.btnSetForSavabegh.Size = New System.Drawing.Size(334, 26)
        Me.btnSetForSavabegh.TabIndex = 56
        '
        'LayoutControlItem59
        '
        Me.LayoutControlItem59.Control = Me.btnSetForSavabegh
        Me.LayoutControlItem59.Location = New System.Drawing.Point(4, 84)
        Me.LayoutControlItem59.Name = "LayoutControlItem59"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem59.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(346, 84)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(338, 30)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'tsSendSMSAfterAddOwner
        '
        Me.tsSendSMSAfterAddOwner.Properties.OffText = "خیر"
        Me.tsSendSMSAfterAddOwner.Properties.OnText = "بله"
        Me.tsSendSMSAfterAddOwner.Location = New System.Drawing.Point(10, 202)
        Me.tsSendSMSAfterAddOwner.Name = "tsSendSMSAfterAddOwner"
        Me.tsSendSMSAfterAddOwner.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterAddOwner.TabIndex = 57
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.tsSendSMSAfterAddOwner
        Me.LayoutControlItem29.Location = New System.Drawing.Point(8, 200)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem29.Text = "ارسال پیامک پس از ثبت مالک"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAddOwner
        '
        Me.lcgAutoSendAddOwner.Location = New System.Drawing.Point(8, 230)
        Me.lcgAutoSendAddOwner.Name = "lcgAutoSendAddOwner"
        Me.lcgAutoSendAddOwner.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAddOwner.Text = "پیامک پس از ثبت مالک"
        Me.lcgAutoSendAddOwner.Enabled = False
        Me.lcgAutoSendAddOwner.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAddOwner.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem30, Me.LayoutControlItem31, Me.EmptySpaceItem5})
        '
        'MemoExEditSMSTextAddOwner
        '
        Me.MemoExEditSMSTextAddOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAddOwner.Location = New System.Drawing.Point(14, 256)
        Me.MemoExEditSMSTextAddOwner.Name = "MemoExEditSMSTextAddOwner"
        Me.MemoExEditSMSTextAddOwner.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAddOwner.TabIndex = 58
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.MemoExEditSMSTextAddOwner
        Me.LayoutControlItem30.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem30.Text = "متن پیامک"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAddOwner
        '
        Me.btnPatternAddOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAddOwner.Location = New System.Drawing.Point(14, 286)
        Me.btnPatternAddOwner.Name = "btnPatternAddOwner"
        Me.btnPatternAddOwner.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAddOwner.TabIndex = 59
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.btnPatternAddOwner
        Me.LayoutControlItem31.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem31.Text = "کد الگو"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(120, 16)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(346, 54)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(338, 30)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'tsSendSMSAfterAddTenant
        '
        Me.tsSendSMSAfterAddTenant.Properties.OffText = "خیر"
        Me.tsSendSMSAfterAddTenant.Properties.OnText = "بله"
        Me.tsSendSMSAfterAddTenant.Location = New System.Drawing.Point(10, 328)
        Me.tsSendSMSAfterAddTenant.Name = "tsSendSMSAfterAddTenant"
        Me.tsSendSMSAfterAddTenant.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterAddTenant.TabIndex = 60
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.tsSendSMSAfterAddTenant
        Me.LayoutControlItem32.Location = New System.Drawing.Point(8, 326)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem32.Text = "ارسال پیامک پس از ثبت مستاجر"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAddTenant
        '
        Me.lcgAutoSendAddTenant.Location = New System.Drawing.Point(8, 356)
        Me.lcgAutoSendAddTenant.Name = "lcgAutoSendAddTenant"
        Me.lcgAutoSendAddTenant.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAddTenant.Text = "پیامک پس از ثبت مستاجر"
        Me.lcgAutoSendAddTenant.Enabled = False
        Me.lcgAutoSendAddTenant.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAddTenant.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem33, Me.LayoutControlItem34})
        '
        'MemoExEditSMSTextAddTenant
        '
        Me.MemoExEditSMSTextAddTenant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAddTenant.Location = New System.Drawing.Point(14, 382)
        Me.MemoExEditSMSTextAddTenant.Name = "MemoExEditSMSTextAddTenant"
        Me.MemoExEditSMSTextAddTenant.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAddTenant.TabIndex = 61
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.MemoExEditSMSTextAddTenant
        Me.LayoutControlItem33.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem33.Text = "متن پیامک"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAddTenant
        '
        Me.btnPatternAddTenant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAddTenant.Location = New System.Drawing.Point(14, 412)
        Me.btnPatternAddTenant.Name = "btnPatternAddTenant"
        Me.btnPatternAddTenant.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAddTenant.TabIndex = 62
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.btnPatternAddTenant
        Me.LayoutControlItem34.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem34.Text = "کد الگو"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringMonthlyChrarge
        '
        Me.tsSendSMSAfterInsteringMonthlyChrarge.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringMonthlyChrarge.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringMonthlyChrarge.Location = New System.Drawing.Point(10, 454)
        Me.tsSendSMSAfterInsteringMonthlyChrarge.Name = "tsSendSMSAfterInsteringMonthlyChrarge"
        Me.tsSendSMSAfterInsteringMonthlyChrarge.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringMonthlyChrarge.TabIndex = 63
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.tsSendSMSAfterInsteringMonthlyChrarge
        Me.LayoutControlItem35.Location = New System.Drawing.Point(8, 452)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem35.Text = "ارسال پیامک پس از صدور شارژ ماهانه"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingMonthlyCharge
        '
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Location = New System.Drawing.Point(8, 482)
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Name = "lcgAutoSendAfterInsertingMonthlyCharge"
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Text = "پیامک پس از صدور شارژ ماهانه"
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Enabled = False
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingMonthlyCharge.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem36, Me.LayoutControlItem37})
        '
        'MemoExEditSMSTextAfterInsertingMonthlyCharge
        '
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Location = New System.Drawing.Point(14, 508)
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Name = "MemoExEditSMSTextAfterInsertingMonthlyCharge"
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.TabIndex = 64
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.MemoExEditSMSTextAfterInsertingMonthlyCharge
        Me.LayoutControlItem36.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem36.Text = "متن پیامک"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingMonthlyCharge
        '
        Me.btnPatternAfterInsertingMonthlyCharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingMonthlyCharge.Location = New System.Drawing.Point(14, 538)
        Me.btnPatternAfterInsertingMonthlyCharge.Name = "btnPatternAfterInsertingMonthlyCharge"
        Me.btnPatternAfterInsertingMonthlyCharge.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingMonthlyCharge.TabIndex = 65
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.btnPatternAfterInsertingMonthlyCharge
        Me.LayoutControlItem37.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem37.Text = "کد الگو"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringManualDues
        '
        Me.tsSendSMSAfterInsteringManualDues.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringManualDues.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringManualDues.Location = New System.Drawing.Point(10, 580)
        Me.tsSendSMSAfterInsteringManualDues.Name = "tsSendSMSAfterInsteringManualDues"
        Me.tsSendSMSAfterInsteringManualDues.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringManualDues.TabIndex = 66
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.tsSendSMSAfterInsteringManualDues
        Me.LayoutControlItem38.Location = New System.Drawing.Point(8, 578)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem38.Text = "ارسال پیامک پس از صدور بدهی"
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingManualDues
        '
        Me.lcgAutoSendAfterInsertingManualDues.Location = New System.Drawing.Point(8, 608)
        Me.lcgAutoSendAfterInsertingManualDues.Name = "lcgAutoSendAfterInsertingManualDues"
        Me.lcgAutoSendAfterInsertingManualDues.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingManualDues.Text = "پیامک پس از صدور بدهی"
        Me.lcgAutoSendAfterInsertingManualDues.Enabled = False
        Me.lcgAutoSendAfterInsertingManualDues.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingManualDues.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem39, Me.LayoutControlItem40})
        '
        'MemoExEditSMSTextAfterInsertingManualDues
        '
        Me.MemoExEditSMSTextAfterInsertingManualDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingManualDues.Location = New System.Drawing.Point(14, 634)
        Me.MemoExEditSMSTextAfterInsertingManualDues.Name = "MemoExEditSMSTextAfterInsertingManualDues"
        Me.MemoExEditSMSTextAfterInsertingManualDues.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingManualDues.TabIndex = 67
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.MemoExEditSMSTextAfterInsertingManualDues
        Me.LayoutControlItem39.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem39.Text = "متن پیامک"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingManualDues
        '
        Me.btnPatternAfterInsertingManualDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingManualDues.Location = New System.Drawing.Point(14, 664)
        Me.btnPatternAfterInsertingManualDues.Name = "btnPatternAfterInsertingManualDues"
        Me.btnPatternAfterInsertingManualDues.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingManualDues.TabIndex = 68
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.btnPatternAfterInsertingManualDues
        Me.LayoutControlItem40.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem40.Text = "کد الگو"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringDuesFromExcel
        '
        Me.tsSendSMSAfterInsteringDuesFromExcel.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringDuesFromExcel.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringDuesFromExcel.Location = New System.Drawing.Point(10, 706)
        Me.tsSendSMSAfterInsteringDuesFromExcel.Name = "tsSendSMSAfterInsteringDuesFromExcel"
        Me.tsSendSMSAfterInsteringDuesFromExcel.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringDuesFromExcel.TabIndex = 69
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.tsSendSMSAfterInsteringDuesFromExcel
        Me.LayoutControlItem41.Location = New System.Drawing.Point(8, 704)
        Me.LayoutControlItem41.Name = "LayoutControlItem41"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem41.Text = "ارسال پیامک پس از ورود بدهی ها از اکسل"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingDuesFromExcel
        '
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Location = New System.Drawing.Point(8, 734)
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Name = "lcgAutoSendAfterInsertingDuesFromExcel"
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Text = "پیامک پس از ورود بدهی ها از اکسل"
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Enabled = False
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingDuesFromExcel.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem42, Me.LayoutControlItem43})
        '
        'MemoExEditSMSTextAfterInsertingDuesFromExcel
        '
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Location = New System.Drawing.Point(14, 760)
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Name = "MemoExEditSMSTextAfterInsertingDuesFromExcel"
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.TabIndex = 70
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.Control = Me.MemoExEditSMSTextAfterInsertingDuesFromExcel
        Me.LayoutControlItem42.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem42.Name = "LayoutControlItem42"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem42.Text = "متن پیامک"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingDuesFromExcel
        '
        Me.btnPatternAfterInsertingDuesFromExcel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingDuesFromExcel.Location = New System.Drawing.Point(14, 790)
        Me.btnPatternAfterInsertingDuesFromExcel.Name = "btnPatternAfterInsertingDuesFromExcel"
        Me.btnPatternAfterInsertingDuesFromExcel.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingDuesFromExcel.TabIndex = 71
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.btnPatternAfterInsertingDuesFromExcel
        Me.LayoutControlItem43.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem43.Text = "کد الگو"
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringRecurringDues
        '
        Me.tsSendSMSAfterInsteringRecurringDues.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringRecurringDues.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringRecurringDues.Location = New System.Drawing.Point(10, 832)
        Me.tsSendSMSAfterInsteringRecurringDues.Name = "tsSendSMSAfterInsteringRecurringDues"
        Me.tsSendSMSAfterInsteringRecurringDues.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringRecurringDues.TabIndex = 72
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.tsSendSMSAfterInsteringRecurringDues
        Me.LayoutControlItem44.Location = New System.Drawing.Point(8, 830)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem44.Text = "ارسال پیامک پس از صدور بدهی های دوره ای"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingRecurringDues
        '
        Me.lcgAutoSendAfterInsertingRecurringDues.Location = New System.Drawing.Point(8, 860)
        Me.lcgAutoSendAfterInsertingRecurringDues.Name = "lcgAutoSendAfterInsertingRecurringDues"
        Me.lcgAutoSendAfterInsertingRecurringDues.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingRecurringDues.Text = "پیامک پس از صدور بدهی های دوره ای"
        Me.lcgAutoSendAfterInsertingRecurringDues.Enabled = False
        Me.lcgAutoSendAfterInsertingRecurringDues.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingRecurringDues.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem45, Me.LayoutControlItem46})
        '
        'MemoExEditSMSTextAfterInsertingRecurringDues
        '
        Me.MemoExEditSMSTextAfterInsertingRecurringDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingRecurringDues.Location = New System.Drawing.Point(14, 886)
        Me.MemoExEditSMSTextAfterInsertingRecurringDues.Name = "MemoExEditSMSTextAfterInsertingRecurringDues"
        Me.MemoExEditSMSTextAfterInsertingRecurringDues.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingRecurringDues.TabIndex = 73
        '
        'LayoutControlItem45
        '
        Me.LayoutControlItem45.Control = Me.MemoExEditSMSTextAfterInsertingRecurringDues
        Me.LayoutControlItem45.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem45.Name = "LayoutControlItem45"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem45.Text = "متن پیامک"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingRecurringDues
        '
        Me.btnPatternAfterInsertingRecurringDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingRecurringDues.Location = New System.Drawing.Point(14, 916)
        Me.btnPatternAfterInsertingRecurringDues.Name = "btnPatternAfterInsertingRecurringDues"
        Me.btnPatternAfterInsertingRecurringDues.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingRecurringDues.TabIndex = 74
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.btnPatternAfterInsertingRecurringDues
        Me.LayoutControlItem46.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem46.Text = "کد الگو"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringPenalties
        '
        Me.tsSendSMSAfterInsteringPenalties.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringPenalties.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringPenalties.Location = New System.Drawing.Point(10, 958)
        Me.tsSendSMSAfterInsteringPenalties.Name = "tsSendSMSAfterInsteringPenalties"
        Me.tsSendSMSAfterInsteringPenalties.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringPenalties.TabIndex = 75
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.tsSendSMSAfterInsteringPenalties
        Me.LayoutControlItem47.Location = New System.Drawing.Point(8, 956)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem47.Text = "ارسال پیامک پس از صدور جریمه ها"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingPenalties
        '
        Me.lcgAutoSendAfterInsertingPenalties.Location = New System.Drawing.Point(8, 986)
        Me.lcgAutoSendAfterInsertingPenalties.Name = "lcgAutoSendAfterInsertingPenalties"
        Me.lcgAutoSendAfterInsertingPenalties.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingPenalties.Text = "پیامک پس از صدور جریمه ها"
        Me.lcgAutoSendAfterInsertingPenalties.Enabled = False
        Me.lcgAutoSendAfterInsertingPenalties.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingPenalties.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem48, Me.LayoutControlItem49})
        '
        'MemoExEditSMSTextAfterInsertingPenalties
        '
        Me.MemoExEditSMSTextAfterInsertingPenalties.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingPenalties.Location = New System.Drawing.Point(14, 1012)
        Me.MemoExEditSMSTextAfterInsertingPenalties.Name = "MemoExEditSMSTextAfterInsertingPenalties"
        Me.MemoExEditSMSTextAfterInsertingPenalties.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingPenalties.TabIndex = 76
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.MemoExEditSMSTextAfterInsertingPenalties
        Me.LayoutControlItem48.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem48.Text = "متن پیامک"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingPenalties
        '
        Me.btnPatternAfterInsertingPenalties.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingPenalties.Location = New System.Drawing.Point(14, 1042)
        Me.btnPatternAfterInsertingPenalties.Name = "btnPatternAfterInsertingPenalties"
        Me.btnPatternAfterInsertingPenalties.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingPenalties.TabIndex = 77
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.btnPatternAfterInsertingPenalties
        Me.LayoutControlItem49.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem49.Text = "کد الگو"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringDuesDevidedByParams
        '
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.Location = New System.Drawing.Point(10, 1084)
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.Name = "tsSendSMSAfterInsteringDuesDevidedByParams"
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringDuesDevidedByParams.TabIndex = 78
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.tsSendSMSAfterInsteringDuesDevidedByParams
        Me.LayoutControlItem53.Location = New System.Drawing.Point(8, 1082)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem53.Text = "ارسال پیامک پس از تقسیم هزینه بر اساس پارامترها"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingDuesDevidedbyParams
        '
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Location = New System.Drawing.Point(8, 1112)
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Name = "lcgAutoSendAfterInsertingDuesDevidedbyParams"
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Text = "پیامک پس از تقسیم هزینه بر اساس پارامترها"
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Enabled = False
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingDuesDevidedbyParams.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem54, Me.LayoutControlItem55})
        '
        'MemoExEditSMSTextAfterInsertingDuesDevidedByParams
        '
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Location = New System.Drawing.Point(14, 1138)
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Name = "MemoExEditSMSTextAfterInsertingDuesDevidedByParams"
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.TabIndex = 79
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.Control = Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams
        Me.LayoutControlItem54.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem54.Name = "LayoutControlItem54"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem54.Text = "متن پیامک"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingDuesDevidedByParams
        '
        Me.btnPatternAfterInsertingDuesDevidedByParams.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingDuesDevidedByParams.Location = New System.Drawing.Point(14, 1168)
        Me.btnPatternAfterInsertingDuesDevidedByParams.Name = "btnPatternAfterInsertingDuesDevidedByParams"
        Me.btnPatternAfterInsertingDuesDevidedByParams.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingDuesDevidedByParams.TabIndex = 80
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.Control = Me.btnPatternAfterInsertingDuesDevidedByParams
        Me.LayoutControlItem55.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem55.Name = "LayoutControlItem55"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem55.Text = "کد الگو"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(120, 16)
        '
        'tsSendSMSAfterInsteringDuesDevidedByUsage
        '
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Properties.OffText = "خیر"
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Properties.OnText = "بله"
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Location = New System.Drawing.Point(10, 1210)
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Name = "tsSendSMSAfterInsteringDuesDevidedByUsage"
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Size = New System.Drawing.Size(120, 24)
        Me.tsSendSMSAfterInsteringDuesDevidedByUsage.TabIndex = 81
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.tsSendSMSAfterInsteringDuesDevidedByUsage
        Me.LayoutControlItem56.Location = New System.Drawing.Point(8, 1208)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(692, 28)
        Me.LayoutControlItem56.Text = "ارسال پیامک پس از تقسیم هزینه بر اساس مصرف"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(120, 16)
        '
        'lcgAutoSendAfterInsertingDuesDevidedbyUsage
        '
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Location = New System.Drawing.Point(8, 1238)
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Name = "lcgAutoSendAfterInsertingDuesDevidedbyUsage"
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Size = New System.Drawing.Size(692, 90)
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Text = "پیامک پس از تقسیم هزینه بر اساس مصرف"
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Enabled = False
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem57, Me.LayoutControlItem58})
        '
        'MemoExEditSMSTextAfterInsertingDuesDevidedByUsage
        '
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Location = New System.Drawing.Point(14, 1264)
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Name = "MemoExEditSMSTextAfterInsertingDuesDevidedByUsage"
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Size = New System.Drawing.Size(550, 26)
        Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.TabIndex = 82
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage
        Me.LayoutControlItem57.Location = New System.Drawing.Point(4, 24)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(684, 30)
        Me.LayoutControlItem57.Text = "متن پیامک"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnPatternAfterInsertingDuesDevidedByUsage
        '
        Me.btnPatternAfterInsertingDuesDevidedByUsage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.btnPatternAfterInsertingDuesDevidedByUsage.Location = New System.Drawing.Point(14, 1294)
        Me.btnPatternAfterInsertingDuesDevidedByUsage.Name = "btnPatternAfterInsertingDuesDevidedByUsage"
        Me.btnPatternAfterInsertingDuesDevidedByUsage.Size = New System.Drawing.Size(204, 26)
        Me.btnPatternAfterInsertingDuesDevidedByUsage.TabIndex = 83
        '
        'LayoutControlItem58
        '
        Me.LayoutControlItem58.Control = Me.btnPatternAfterInsertingDuesDevidedByUsage
        Me.LayoutControlItem58.Location = New System.Drawing.Point(4, 54)
        Me.LayoutControlItem58.Name = "LayoutControlItem58"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(338, 30)
        Me.LayoutControlItem58.Text = "کد الگو"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnSave
        '
        Me.btnSave.Text = "ذخیره"
        Me.btnSave.Location = New System.Drawing.Point(118, 552)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 32)
        Me.btnSave.TabIndex = 84
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Text = "بستن"
        Me.btnClose.Location = New System.Drawing.Point(12, 552)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 32)
        Me.btnClose.TabIndex = 85
        '
        'LabelControl9
        '
        Me.LabelControl9.Text = ""
        Me.LabelControl9.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(230, 16)
        Me.LabelControl9.TabIndex = 86
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl9)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(250, 250)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(250, 40)
        Me.FlyoutPanel1.TabIndex = 87
        '
        'mngSMSSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(760, 596)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngSMSSettings"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تنظیمات پیامک"
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSMSPanelSendMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgWebService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebServiceURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccessKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgURL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLSender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLAdditional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternAccessKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternParameterPrePostFix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciParameterPrePostFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtURLPatternAdditional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPanelReturnsSMSID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEditSMSPanelHelp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSerialPortSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBaudRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDataBits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStopBits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFlowControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDeliveryReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hyprPhoneModemcpl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEditModem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAvanakUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAvanakPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEditAvanak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSendMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterRecMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendRecMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextRecMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternRecMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSendAfterSaveOnlinePayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterAddOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAddOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAddOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAddOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterAddTenant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAddTenant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAddTenant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAddTenant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringMonthlyChrarge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringManualDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingManualDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingManualDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingManualDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingDuesFromExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingDuesFromExcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringRecurringDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingRecurringDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingRecurringDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingRecurringDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringPenalties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingPenalties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingPenalties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingPenalties.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingDuesDevidedbyParams, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingDuesDevidedByParams.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMSAfterInsteringDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAutoSendAfterInsertingDuesDevidedbyUsage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSTextAfterInsertingDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPatternAfterInsertingDuesDevidedByUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPagePanelSettings.ResumeLayout(False)
        Me.TabNavigationPageGSMModem.ResumeLayout(False)
        Me.TabNavigationPageAvanak.ResumeLayout(False)
        Me.TabNavigationPageAutoSend.ResumeLayout(False)
        Me.LayoutControl1.ResumeLayout(False)
        Me.grpSerialPortSettings.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.LayoutControl2.ResumeLayout(False)
        Me.LayoutControl3.ResumeLayout(False)
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
