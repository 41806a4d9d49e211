Partial Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDaryafteVajh))
        Dim TreeListFormatRule1 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression
        Dim TreeListFormatRule2 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression
        Dim TreeListFormatRule3 As DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule = New DevExpress.XtraTreeList.StyleFormatConditions.TreeListFormatRule
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.trlscolPayValue = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.btnSavabegh = New DevExpress.XtraEditors.SimpleButton
        Me.ContractorSelector1 = New Zenrerix.ContractorSelector
        Me.chkSendSMSForThis = New DevExpress.XtraEditors.CheckEdit
        Me.chkPrintResidForThis = New DevExpress.XtraEditors.CheckEdit
        Me.btnPOSBANCancelWait = New DevExpress.XtraEditors.SimpleButton
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector
        Me.btnPenalty = New DevExpress.XtraEditors.SimpleButton
        Me.SearchLookUpEditProject = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.MemoExEditExpenseComment = New DevExpress.XtraEditors.MemoExEdit
        Me.txtGroupUsage = New DevExpress.XtraEditors.TextEdit
        Me.GroupSelector1 = New Zenrerix.GroupSelector
        Me.PersianDatePickerCostEndPeriod = New PersianDatePicker.PersianDatePicker
        Me.PersianDatePickerCostStartPeriod = New PersianDatePicker.PersianDatePicker
        Me.PersianDatePickerCostDate = New PersianDatePicker.PersianDatePicker
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit
        Me.PersonSelector1 = New Zenrerix.PersonSelector
        Me.btnPayWithPOS = New DevExpress.XtraEditors.SimpleButton
        Me.trlsDues = New DevExpress.XtraTreeList.TreeList
        Me.TrlscolDueID = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.trlscolDueType = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.RepositoryItemImageComboBoxDueType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.TrlscolDueTitle = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.TrlscolDueDate = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.trlscolGroup = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.trlscolUnit = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.trlscolDueValue = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.SearchLookUpEditUnits = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit
        Me.PersianDatePickerChequeDate = New PersianDatePicker.PersianDatePicker
        Me.txtAccountOwner = New DevExpress.XtraEditors.TextEdit
        Me.txtBranchName = New DevExpress.XtraEditors.TextEdit
        Me.cmbBankName = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.PersianDatePickerRecDate = New PersianDatePicker.PersianDatePicker
        Me.btnPay = New DevExpress.XtraEditors.SimpleButton
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit
        Me.txtNewCredit = New DevExpress.XtraEditors.TextEdit
        Me.txtOldCredit = New DevExpress.XtraEditors.TextEdit
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciPayKind = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgDues = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciDuesOf = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciDuesOfEmptySpace = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lciPay = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgCheque = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciChequeNo = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciAccountOwner = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciChequeDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciBranchName = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciBankName = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciOldCredit = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciCalcEditMoney = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciRecDate = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgCost = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lciAccounts = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPenalty = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPOSBANCancelWait = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPrintResidForThis = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciSendSMSForThis = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPayWithPOS = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcgSavabegh = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.tsShowDocumentsAfterPayment = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsPrintPenaltiesAsOneRecord = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsCalcPenaltyAuto = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsShowAdditionalFields = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsCanChangeDuesTypeSelection = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsReselectPayer = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsWithHistory = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsRememberLastPayKind = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsOnlyResidents = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsShowOldResidnetsDues = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsOnlyWithUnits = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsShowTenantDuesForOwner = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsShowOwnerDuesForTenant = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsPrintResid = New DevExpress.XtraEditors.ToggleSwitch
        Me.tsAutoCalc = New DevExpress.XtraEditors.ToggleSwitch
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lciOnlyWithUnits = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciCalcPenaltyAuto = New DevExpress.XtraLayout.LayoutControlItem
        Me.lciPrintPenaltiesAsOneRecord = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.TimerPreSelect = New System.Windows.Forms.Timer(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkSendSMSForThis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrintResidForThis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesOf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesOfEmptySpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccountOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciBranchName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOldCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCalcEditMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPOSBANCancelWait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintResidForThis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMSForThis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayWithPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSavabegh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsShowDocumentsAfterPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintPenaltiesAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCalcPenaltyAuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowAdditionalFields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCanChangeDuesTypeSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsReselectPayer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithHistory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsRememberLastPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsOnlyResidents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowOldResidnetsDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsOnlyWithUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowTenantDuesForOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowOwnerDuesForTenant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintResid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsAutoCalc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOnlyWithUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCalcPenaltyAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintPenaltiesAsOneRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'trlscolPayValue
        '
        Me.trlscolPayValue.AppearanceCell.Options.UseTextOptions = True
        Me.trlscolPayValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.trlscolPayValue.Caption = "مقدار پرداختی"
        Me.trlscolPayValue.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.trlscolPayValue.FieldName = "مقدار پرداختی"
        Me.trlscolPayValue.Format.FormatString = "##,###,###,###"
        Me.trlscolPayValue.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolPayValue.Name = "trlscolPayValue"
        Me.trlscolPayValue.OptionsColumn.AllowMove = False
        Me.trlscolPayValue.OptionsColumn.AllowSize = False
        Me.trlscolPayValue.OptionsColumn.FixedWidth = True
        Me.trlscolPayValue.RowFooterSummary = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolPayValue.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolPayValue.SummaryFooterStrFormat = "{0}"
        Me.trlscolPayValue.Visible = True
        Me.trlscolPayValue.VisibleIndex = 5
        Me.trlscolPayValue.Width = 108
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCalcEdit1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemCalcEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "##,###,###,###"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnSavabegh)
        Me.LayoutControl1.Controls.Add(Me.ContractorSelector1)
        Me.LayoutControl1.Controls.Add(Me.chkSendSMSForThis)
        Me.LayoutControl1.Controls.Add(Me.chkPrintResidForThis)
        Me.LayoutControl1.Controls.Add(Me.btnPOSBANCancelWait)
        Me.LayoutControl1.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnPenalty)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditProject)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditExpenseComment)
        Me.LayoutControl1.Controls.Add(Me.txtGroupUsage)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerCostEndPeriod)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerCostStartPeriod)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerCostDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnPayWithPOS)
        Me.LayoutControl1.Controls.Add(Me.trlsDues)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditUnits)
        Me.LayoutControl1.Controls.Add(Me.txtChequeNo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerChequeDate)
        Me.LayoutControl1.Controls.Add(Me.txtAccountOwner)
        Me.LayoutControl1.Controls.Add(Me.txtBranchName)
        Me.LayoutControl1.Controls.Add(Me.cmbBankName)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerRecDate)
        Me.LayoutControl1.Controls.Add(Me.btnPay)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.txtNewCredit)
        Me.LayoutControl1.Controls.Add(Me.txtOldCredit)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.CalcEditMoney)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1000, 136, 450, 400))
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(922, 557)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnSavabegh
        '
        Me.btnSavabegh.Location = New System.Drawing.Point(175, 4)
        Me.btnSavabegh.Name = "btnSavabegh"
        Me.btnSavabegh.Size = New System.Drawing.Size(175, 28)
        Me.btnSavabegh.StyleController = Me.LayoutControl1
        Me.btnSavabegh.TabIndex = 93
        Me.btnSavabegh.Text = "بازیابی قبوض ثابت"
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.CanAdd = True
        Me.ContractorSelector1.CanClear = True
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.Location = New System.Drawing.Point(269, 447)
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.ReadOnly = False
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Size = New System.Drawing.Size(134, 30)
        Me.ContractorSelector1.TabIndex = 102
        '
        'chkSendSMSForThis
        '
        Me.chkSendSMSForThis.Location = New System.Drawing.Point(472, 531)
        Me.chkSendSMSForThis.Name = "chkSendSMSForThis"
        Me.chkSendSMSForThis.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chkSendSMSForThis.Properties.Appearance.Options.UseFont = True
        Me.chkSendSMSForThis.Properties.Caption = "ارسال اس ام اس به این قبض"
        Me.chkSendSMSForThis.Size = New System.Drawing.Size(97, 22)
        Me.chkSendSMSForThis.StyleController = Me.LayoutControl1
        Me.chkSendSMSForThis.TabIndex = 101
        '
        'chkPrintResidForThis
        '
        Me.chkPrintResidForThis.Location = New System.Drawing.Point(472, 505)
        Me.chkPrintResidForThis.Name = "chkPrintResidForThis"
        Me.chkPrintResidForThis.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chkPrintResidForThis.Properties.Appearance.Options.UseFont = True
        Me.chkPrintResidForThis.Properties.Caption = "چاپ رسید برای این پرداخت"
        Me.chkPrintResidForThis.Size = New System.Drawing.Size(97, 22)
        Me.chkPrintResidForThis.StyleController = Me.LayoutControl1
        Me.chkPrintResidForThis.TabIndex = 100
        '
        'btnPOSBANCancelWait
        '
        Me.btnPOSBANCancelWait.Image = CType(resources.GetObject("btnPOSBANCancelWait.Image"), System.Drawing.Image)
        Me.btnPOSBANCancelWait.Location = New System.Drawing.Point(332, 505)
        Me.btnPOSBANCancelWait.Name = "btnPOSBANCancelWait"
        Me.btnPOSBANCancelWait.Size = New System.Drawing.Size(136, 38)
        Me.btnPOSBANCancelWait.StyleController = Me.LayoutControl1
        Me.btnPOSBANCancelWait.TabIndex = 96
        Me.btnPOSBANCancelWait.Text = "لغو انتظار دستگاه پوز"
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = True
        Me.CostKindSelector1.CanManage = True
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(625, 411)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = False
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(238, 32)
        Me.CostKindSelector1.TabIndex = 98
        '
        'btnPenalty
        '
        Me.btnPenalty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPenalty.Image = CType(resources.GetObject("btnPenalty.Image"), System.Drawing.Image)
        Me.btnPenalty.Location = New System.Drawing.Point(4, 36)
        Me.btnPenalty.Name = "btnPenalty"
        Me.btnPenalty.Size = New System.Drawing.Size(167, 36)
        Me.btnPenalty.StyleController = Me.LayoutControl1
        Me.btnPenalty.TabIndex = 92
        Me.btnPenalty.Text = "محاسبه جریمه"
        '
        'SearchLookUpEditProject
        '
        Me.SearchLookUpEditProject.Location = New System.Drawing.Point(142, 443)
        Me.SearchLookUpEditProject.Name = "SearchLookUpEditProject"
        Me.SearchLookUpEditProject.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines)), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditProject.Properties.DisplayMember = "عنوان"
        Me.SearchLookUpEditProject.Properties.NullText = ""
        Me.SearchLookUpEditProject.Properties.ValueMember = "ردیف"
        Me.SearchLookUpEditProject.Properties.View = Me.GridView3
        Me.SearchLookUpEditProject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditProject.Size = New System.Drawing.Size(96, 20)
        Me.SearchLookUpEditProject.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditProject.TabIndex = 93
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn7})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn7, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ردیف"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "عنوان پروژه"
        Me.GridColumn2.FieldName = "عنوان"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "تاریخ شروع"
        Me.GridColumn7.FieldName = "تاریخ شروع"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        '
        'MemoExEditExpenseComment
        '
        Me.MemoExEditExpenseComment.Location = New System.Drawing.Point(10, 435)
        Me.MemoExEditExpenseComment.Name = "MemoExEditExpenseComment"
        Me.MemoExEditExpenseComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditExpenseComment.Properties.ShowIcon = False
        Me.MemoExEditExpenseComment.Size = New System.Drawing.Size(83, 20)
        Me.MemoExEditExpenseComment.StyleController = Me.LayoutControl1
        Me.MemoExEditExpenseComment.TabIndex = 92
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupUsage.EditValue = ""
        Me.txtGroupUsage.Location = New System.Drawing.Point(10, 411)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Properties.Mask.EditMask = "\d+"
        Me.txtGroupUsage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtGroupUsage.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroupUsage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroupUsage.Size = New System.Drawing.Size(65, 20)
        Me.txtGroupUsage.StyleController = Me.LayoutControl1
        Me.txtGroupUsage.TabIndex = 96
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(142, 411)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(98, 28)
        Me.GroupSelector1.TabIndex = 95
        '
        'PersianDatePickerCostEndPeriod
        '
        Me.PersianDatePickerCostEndPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostEndPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostEndPeriod.LoadEmpty = True
        Me.PersianDatePickerCostEndPeriod.Location = New System.Drawing.Point(445, 447)
        Me.PersianDatePickerCostEndPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostEndPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostEndPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostEndPeriod.Name = "PersianDatePickerCostEndPeriod"
        Me.PersianDatePickerCostEndPeriod.ReadOnly = False
        Me.PersianDatePickerCostEndPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostEndPeriod.Serial = "413958869325214"
        Me.PersianDatePickerCostEndPeriod.Size = New System.Drawing.Size(181, 30)
        Me.PersianDatePickerCostEndPeriod.TabIndex = 94
        '
        'PersianDatePickerCostStartPeriod
        '
        Me.PersianDatePickerCostStartPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerCostStartPeriod.EnterMoveNextControl = False
        Me.PersianDatePickerCostStartPeriod.LoadEmpty = True
        Me.PersianDatePickerCostStartPeriod.Location = New System.Drawing.Point(676, 447)
        Me.PersianDatePickerCostStartPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostStartPeriod.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostStartPeriod.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostStartPeriod.Name = "PersianDatePickerCostStartPeriod"
        Me.PersianDatePickerCostStartPeriod.ReadOnly = False
        Me.PersianDatePickerCostStartPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostStartPeriod.Serial = "413958869325214"
        Me.PersianDatePickerCostStartPeriod.Size = New System.Drawing.Size(181, 30)
        Me.PersianDatePickerCostStartPeriod.TabIndex = 93
        '
        'PersianDatePickerCostDate
        '
        Me.PersianDatePickerCostDate.EnterMoveNextControl = False
        Me.PersianDatePickerCostDate.LoadEmpty = False
        Me.PersianDatePickerCostDate.Location = New System.Drawing.Point(269, 411)
        Me.PersianDatePickerCostDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCostDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCostDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerCostDate.Name = "PersianDatePickerCostDate"
        Me.PersianDatePickerCostDate.ReadOnly = False
        Me.PersianDatePickerCostDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostDate.Serial = "413958869325214"
        Me.PersianDatePickerCostDate.Size = New System.Drawing.Size(127, 30)
        Me.PersianDatePickerCostDate.TabIndex = 92
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Location = New System.Drawing.Point(445, 411)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditCostValue.Properties.Appearance.Options.UseFont = True
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditCostValue.Properties.Mask.EditMask = "##,###,###,###"
        Me.CalcEditCostValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCostValue.Properties.MaxLength = 12
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(151, 32)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl1
        Me.CalcEditCostValue.TabIndex = 92
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(354, 4)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = True
        Me.PersonSelector1.ShowUnitCodeColumn = True
        Me.PersonSelector1.Size = New System.Drawing.Size(479, 28)
        Me.PersonSelector1.TabIndex = 84
        Me.PersonSelector1.WithUnknown = True
        '
        'btnPayWithPOS
        '
        Me.btnPayWithPOS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPayWithPOS.Image = CType(resources.GetObject("btnPayWithPOS.Image"), System.Drawing.Image)
        Me.btnPayWithPOS.Location = New System.Drawing.Point(573, 505)
        Me.btnPayWithPOS.Name = "btnPayWithPOS"
        Me.btnPayWithPOS.Size = New System.Drawing.Size(161, 48)
        Me.btnPayWithPOS.StyleController = Me.LayoutControl1
        Me.btnPayWithPOS.TabIndex = 11
        Me.btnPayWithPOS.Text = "تأیید پرداخت با دستگاه پوز"
        '
        'trlsDues
        '
        Me.trlsDues.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.trlsDues.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.trlsDues.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TrlscolDueID, Me.trlscolDueType, Me.TrlscolDueDate, Me.trlscolDueValue, Me.trlscolPayValue, Me.TrlscolDueTitle, Me.trlscolGroup, Me.trlscolUnit})
        Me.trlsDues.Cursor = System.Windows.Forms.Cursors.Default
        TreeListFormatRule1.ApplyToRow = True
        TreeListFormatRule1.Column = Me.trlscolPayValue
        TreeListFormatRule1.Name = "Format1"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[مقدار پرداختی] > 0"
        TreeListFormatRule1.Rule = FormatConditionRuleExpression1
        TreeListFormatRule2.ApplyToRow = True
        TreeListFormatRule2.Column = Me.trlscolPayValue
        TreeListFormatRule2.Name = "Format2"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[مقدار پرداختی] = 0"
        TreeListFormatRule2.Rule = FormatConditionRuleExpression2
        TreeListFormatRule3.ApplyToRow = True
        TreeListFormatRule3.Column = Me.trlscolPayValue
        TreeListFormatRule3.Name = "Format3"
        FormatConditionRuleExpression3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleExpression3.Appearance.ForeColor = System.Drawing.Color.Maroon
        FormatConditionRuleExpression3.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression3.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression3.Expression = "[مقدار پرداختی] < 0"
        TreeListFormatRule3.Rule = FormatConditionRuleExpression3
        Me.trlsDues.FormatRules.Add(TreeListFormatRule1)
        Me.trlsDues.FormatRules.Add(TreeListFormatRule2)
        Me.trlsDues.FormatRules.Add(TreeListFormatRule3)
        Me.trlsDues.Location = New System.Drawing.Point(8, 254)
        Me.trlsDues.Name = "trlsDues"
        Me.trlsDues.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.trlsDues.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.trlsDues.OptionsView.ShowRoot = False
        Me.trlsDues.OptionsView.ShowSummaryFooter = True
        Me.trlsDues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxDueType, Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemCalcEdit1})
        Me.trlsDues.Size = New System.Drawing.Size(906, 81)
        Me.trlsDues.TabIndex = 83
        '
        'TrlscolDueID
        '
        Me.TrlscolDueID.Caption = "شماره قبض"
        Me.TrlscolDueID.FieldName = "ردیف"
        Me.TrlscolDueID.Name = "TrlscolDueID"
        Me.TrlscolDueID.Width = 102
        '
        'trlscolDueType
        '
        Me.trlscolDueType.Caption = "نوع"
        Me.trlscolDueType.ColumnEdit = Me.RepositoryItemImageComboBoxDueType
        Me.trlscolDueType.FieldName = "نوع"
        Me.trlscolDueType.Name = "trlscolDueType"
        Me.trlscolDueType.OptionsColumn.AllowEdit = False
        Me.trlscolDueType.OptionsColumn.AllowFocus = False
        Me.trlscolDueType.OptionsColumn.AllowMove = False
        Me.trlscolDueType.OptionsColumn.ReadOnly = True
        Me.trlscolDueType.Width = 102
        '
        'RepositoryItemImageComboBoxDueType
        '
        Me.RepositoryItemImageComboBoxDueType.AutoHeight = False
        Me.RepositoryItemImageComboBoxDueType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxDueType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جریمه", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اسناد دیگر", CType(3, Byte), -1)})
        Me.RepositoryItemImageComboBoxDueType.Name = "RepositoryItemImageComboBoxDueType"
        '
        'TrlscolDueTitle
        '
        Me.TrlscolDueTitle.Caption = "شرح قبض"
        Me.TrlscolDueTitle.FieldName = "شرح قبض"
        Me.TrlscolDueTitle.MinWidth = 250
        Me.TrlscolDueTitle.Name = "TrlscolDueTitle"
        Me.TrlscolDueTitle.OptionsColumn.AllowEdit = False
        Me.TrlscolDueTitle.OptionsColumn.AllowFocus = False
        Me.TrlscolDueTitle.OptionsColumn.AllowMove = False
        Me.TrlscolDueTitle.OptionsColumn.ReadOnly = True
        Me.TrlscolDueTitle.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Count
        Me.TrlscolDueTitle.Visible = True
        Me.TrlscolDueTitle.VisibleIndex = 0
        Me.TrlscolDueTitle.Width = 250
        '
        'TrlscolDueDate
        '
        Me.TrlscolDueDate.Caption = "در تاریخ"
        Me.TrlscolDueDate.FieldName = "در تاریخ"
        Me.TrlscolDueDate.Name = "TrlscolDueDate"
        Me.TrlscolDueDate.OptionsColumn.AllowEdit = False
        Me.TrlscolDueDate.OptionsColumn.AllowFocus = False
        Me.TrlscolDueDate.OptionsColumn.AllowMove = False
        Me.TrlscolDueDate.OptionsColumn.AllowSize = False
        Me.TrlscolDueDate.OptionsColumn.FixedWidth = True
        Me.TrlscolDueDate.OptionsColumn.ReadOnly = True
        Me.TrlscolDueDate.Visible = True
        Me.TrlscolDueDate.VisibleIndex = 1
        Me.TrlscolDueDate.Width = 84
        '
        'trlscolGroup
        '
        Me.trlscolGroup.Caption = "گروه"
        Me.trlscolGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.trlscolGroup.FieldName = "گروه"
        Me.trlscolGroup.Name = "trlscolGroup"
        Me.trlscolGroup.OptionsColumn.AllowEdit = False
        Me.trlscolGroup.OptionsColumn.AllowFocus = False
        Me.trlscolGroup.OptionsColumn.AllowMove = False
        Me.trlscolGroup.OptionsColumn.AllowSize = False
        Me.trlscolGroup.OptionsColumn.FixedWidth = True
        Me.trlscolGroup.OptionsColumn.ReadOnly = True
        Me.trlscolGroup.Visible = True
        Me.trlscolGroup.VisibleIndex = 2
        Me.trlscolGroup.Width = 100
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'trlscolUnit
        '
        Me.trlscolUnit.Caption = "واحد"
        Me.trlscolUnit.FieldName = "واحد"
        Me.trlscolUnit.Name = "trlscolUnit"
        Me.trlscolUnit.OptionsColumn.AllowEdit = False
        Me.trlscolUnit.OptionsColumn.AllowFocus = False
        Me.trlscolUnit.OptionsColumn.AllowMove = False
        Me.trlscolUnit.OptionsColumn.AllowSize = False
        Me.trlscolUnit.OptionsColumn.FixedWidth = True
        Me.trlscolUnit.OptionsColumn.ReadOnly = True
        Me.trlscolUnit.Visible = True
        Me.trlscolUnit.VisibleIndex = 3
        Me.trlscolUnit.Width = 70
        '
        'trlscolDueValue
        '
        Me.trlscolDueValue.Caption = "مقدار عوارض"
        Me.trlscolDueValue.FieldName = "مقدار عوارض"
        Me.trlscolDueValue.Format.FormatString = "##,###,###,###"
        Me.trlscolDueValue.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.trlscolDueValue.Name = "trlscolDueValue"
        Me.trlscolDueValue.OptionsColumn.AllowEdit = False
        Me.trlscolDueValue.OptionsColumn.AllowFocus = False
        Me.trlscolDueValue.OptionsColumn.AllowMove = False
        Me.trlscolDueValue.OptionsColumn.AllowSize = False
        Me.trlscolDueValue.OptionsColumn.FixedWidth = True
        Me.trlscolDueValue.OptionsColumn.ReadOnly = True
        Me.trlscolDueValue.SummaryFooter = DevExpress.XtraTreeList.SummaryItemType.Sum
        Me.trlscolDueValue.SummaryFooterStrFormat = "{0}"
        Me.trlscolDueValue.Visible = True
        Me.trlscolDueValue.VisibleIndex = 4
        Me.trlscolDueValue.Width = 108
        '
        'SearchLookUpEditUnits
        '
        Me.SearchLookUpEditUnits.Location = New System.Drawing.Point(572, 222)
        Me.SearchLookUpEditUnits.Name = "SearchLookUpEditUnits"
        Me.SearchLookUpEditUnits.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SearchLookUpEditUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditUnits.Properties.NullText = "انتخاب کنید"
        Me.SearchLookUpEditUnits.Properties.ValueMember = "ردیف"
        Me.SearchLookUpEditUnits.Properties.View = Me.GridView2
        Me.SearchLookUpEditUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditUnits.Size = New System.Drawing.Size(255, 20)
        Me.SearchLookUpEditUnits.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditUnits.TabIndex = 82
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn5, Me.GridColumn4, Me.GridColumn6})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "ردیف"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "گروه"
        Me.GridColumn5.FieldName = "شرح گروه"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "واحد"
        Me.GridColumn4.FieldName = "واحد مسکونی"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "شماره"
        Me.GridColumn6.FieldName = "شماره واحد مسکونی"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChequeNo.EditValue = ""
        Me.txtChequeNo.Location = New System.Drawing.Point(551, 128)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Size = New System.Drawing.Size(277, 20)
        Me.txtChequeNo.StyleController = Me.LayoutControl1
        Me.txtChequeNo.TabIndex = 59
        Me.txtChequeNo.Visible = False
        '
        'PersianDatePickerChequeDate
        '
        Me.PersianDatePickerChequeDate.EnterMoveNextControl = False
        Me.PersianDatePickerChequeDate.LoadEmpty = False
        Me.PersianDatePickerChequeDate.Location = New System.Drawing.Point(9, 152)
        Me.PersianDatePickerChequeDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerChequeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerChequeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.Name = "PersianDatePickerChequeDate"
        Me.PersianDatePickerChequeDate.ReadOnly = False
        Me.PersianDatePickerChequeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerChequeDate.Serial = "413958869325214"
        Me.PersianDatePickerChequeDate.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerChequeDate.TabIndex = 58
        '
        'txtAccountOwner
        '
        Me.txtAccountOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccountOwner.EditValue = ""
        Me.txtAccountOwner.Location = New System.Drawing.Point(253, 152)
        Me.txtAccountOwner.Name = "txtAccountOwner"
        Me.txtAccountOwner.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAccountOwner.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAccountOwner.Size = New System.Drawing.Size(575, 20)
        Me.txtAccountOwner.StyleController = Me.LayoutControl1
        Me.txtAccountOwner.TabIndex = 61
        Me.txtAccountOwner.Visible = False
        '
        'txtBranchName
        '
        Me.txtBranchName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBranchName.EditValue = ""
        Me.txtBranchName.Location = New System.Drawing.Point(9, 128)
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.MaxLength = 50
        Me.txtBranchName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBranchName.Size = New System.Drawing.Size(155, 20)
        Me.txtBranchName.StyleController = Me.LayoutControl1
        Me.txtBranchName.TabIndex = 60
        Me.txtBranchName.Visible = False
        '
        'cmbBankName
        '
        Me.cmbBankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBankName.Location = New System.Drawing.Point(253, 128)
        Me.cmbBankName.Name = "cmbBankName"
        Me.cmbBankName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBankName.Properties.Items.AddRange(New Object() {"انتخاب کنید", "آینده", "انصار", "ایران زمین", "پارسیان", "پاسارگاد", "پست بانک", "تات", "تجارت", "توسعه", "توسعه صادرات", "دی", "رفاه کارگران", "سامان", "سپه", "سرمایه", "سینا", "صادرات", "صنعت و معدن", "کارآفرین", "قرض الحسنه مهر", "کشاورزی", "ملت", "مسکن", "ملی", "مهر اقتصاد", "حکمت ایرانیان", "خاورمیانه", "شهر", "نفت", "ایران ارقام"})
        Me.cmbBankName.Properties.Sorted = True
        Me.cmbBankName.Size = New System.Drawing.Size(209, 20)
        Me.cmbBankName.StyleController = Me.LayoutControl1
        Me.cmbBankName.TabIndex = 59
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(4, 76)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(110, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 58
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 505)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 48)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "انصراف"
        '
        'PersianDatePickerRecDate
        '
        Me.PersianDatePickerRecDate.EnterMoveNextControl = False
        Me.PersianDatePickerRecDate.LoadEmpty = False
        Me.PersianDatePickerRecDate.Location = New System.Drawing.Point(175, 36)
        Me.PersianDatePickerRecDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerRecDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerRecDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerRecDate.Name = "PersianDatePickerRecDate"
        Me.PersianDatePickerRecDate.ReadOnly = False
        Me.PersianDatePickerRecDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerRecDate.Serial = "413958869325214"
        Me.PersianDatePickerRecDate.Size = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerRecDate.TabIndex = 57
        '
        'btnPay
        '
        Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"), System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(738, 505)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(180, 48)
        Me.btnPay.StyleController = Me.LayoutControl1
        Me.btnPay.TabIndex = 10
        Me.btnPay.Text = "ثبت نهایی پرداخت"
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(354, 76)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.ColumnIndent = 36
        Me.rdrgrpPayKind.Properties.Columns = 4
        Me.rdrgrpPayKind.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Near
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "کارت به کارت"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "اینترنت بانک")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(479, 25)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 6
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(175, 343)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(709, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 9
        '
        'txtNewCredit
        '
        Me.txtNewCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewCredit.EditValue = ""
        Me.txtNewCredit.Location = New System.Drawing.Point(4, 343)
        Me.txtNewCredit.Name = "txtNewCredit"
        Me.txtNewCredit.Properties.Mask.EditMask = "##,###,###,###"
        Me.txtNewCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNewCredit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNewCredit.Properties.MaxLength = 20
        Me.txtNewCredit.Properties.ReadOnly = True
        Me.txtNewCredit.Size = New System.Drawing.Size(112, 20)
        Me.txtNewCredit.StyleController = Me.LayoutControl1
        Me.txtNewCredit.TabIndex = 8
        ConditionValidationRule1.ConditionOperator = CType(12, DevExpress.XtraEditors.DXErrorProvider.ConditionOperator)
        ConditionValidationRule1.ErrorText = "مقدار بستانکاری ثبت نهایی نشده است."
        ConditionValidationRule1.Value1 = "0"
        Me.DxValidationProvider1.SetValidationRule(Me.txtNewCredit, ConditionValidationRule1)
        '
        'txtOldCredit
        '
        Me.txtOldCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOldCredit.EditValue = ""
        Me.txtOldCredit.Enabled = False
        Me.txtOldCredit.Location = New System.Drawing.Point(4, 4)
        Me.txtOldCredit.Name = "txtOldCredit"
        Me.txtOldCredit.Properties.Mask.EditMask = "##,###,###,###"
        Me.txtOldCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOldCredit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOldCredit.Properties.MaxLength = 20
        Me.txtOldCredit.Size = New System.Drawing.Size(110, 20)
        Me.txtOldCredit.StyleController = Me.LayoutControl1
        Me.txtOldCredit.TabIndex = 3
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(175, 76)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(139, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 5
        '
        'CalcEditMoney
        '
        Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditMoney.Location = New System.Drawing.Point(354, 36)
        Me.CalcEditMoney.Name = "CalcEditMoney"
        Me.CalcEditMoney.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditMoney.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditMoney.Properties.Appearance.Options.UseFont = True
        Me.CalcEditMoney.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditMoney.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "ریز محاسبات", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("CalcEditMoney.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "بررسی اسناد بابت این پرداخت", Nothing, Nothing, True)})
        Me.CalcEditMoney.Properties.Mask.EditMask = "##,###,###,###"
        Me.CalcEditMoney.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditMoney.Properties.MaxLength = 10
        Me.CalcEditMoney.Size = New System.Drawing.Size(479, 36)
        Me.CalcEditMoney.StyleController = Me.LayoutControl1
        Me.CalcEditMoney.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciPayKind, Me.lcgDues, Me.lciPay, Me.lcgCheque, Me.lciOldCredit, Me.LayoutControlItem10, Me.lciCalcEditMoney, Me.lciRefNo, Me.lciRecDate, Me.LayoutControlItem9, Me.LayoutControlItem16, Me.EmptySpaceItem3, Me.LayoutControlItem5, Me.lcgCost, Me.EmptySpaceItem1, Me.lciAccounts, Me.lciPenalty, Me.LayoutControlItem15, Me.lciPOSBANCancelWait, Me.lciPrintResidForThis, Me.lciSendSMSForThis, Me.lciPayWithPOS, Me.lcgSavabegh})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(922, 557)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciPayKind
        '
        Me.lciPayKind.Control = Me.rdrgrpPayKind
        Me.lciPayKind.CustomizationFormText = "نوع پرداخت:"
        Me.lciPayKind.Location = New System.Drawing.Point(350, 72)
        Me.lciPayKind.Name = "lciPayKind"
        Me.lciPayKind.Size = New System.Drawing.Size(568, 29)
        Me.lciPayKind.Text = "نوع پرداخت:"
        Me.lciPayKind.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPayKind.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciPayKind.TextSize = New System.Drawing.Size(80, 13)
        Me.lciPayKind.TextToControlDistance = 5
        '
        'lcgDues
        '
        Me.lcgDues.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("حذف همه", CType(resources.GetObject("lcgDues.CustomHeaderButtons"), System.Drawing.Image), False, False, "حذف همه"), New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("افزودن", CType(resources.GetObject("lcgDues.CustomHeaderButtons1"), System.Drawing.Image), False, False, "افزودن مبلغ بیشتر به مقدار پرداختی")})
        Me.lcgDues.CustomizationFormText = "لیست عوارض"
        Me.lcgDues.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.lcgDues.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDuesOf, Me.LayoutControlItem4, Me.lciDuesOfEmptySpace})
        Me.lcgDues.Location = New System.Drawing.Point(0, 187)
        Me.lcgDues.Name = "lcgLisetOvarez"
        Me.lcgDues.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.lcgDues.Size = New System.Drawing.Size(918, 152)
        Me.lcgDues.Text = "لیست عوارض"
        '
        'lciDuesOf
        '
        Me.lciDuesOf.Control = Me.SearchLookUpEditUnits
        Me.lciDuesOf.Location = New System.Drawing.Point(564, 0)
        Me.lciDuesOf.MaxSize = New System.Drawing.Size(0, 32)
        Me.lciDuesOf.MinSize = New System.Drawing.Size(138, 32)
        Me.lciDuesOf.Name = "lciDuesOf"
        Me.lciDuesOf.Size = New System.Drawing.Size(346, 32)
        Me.lciDuesOf.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDuesOf.Text = "عوارض مختص:"
        Me.lciDuesOf.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciDuesOf.TextSize = New System.Drawing.Size(82, 13)
        Me.lciDuesOf.TextToControlDistance = 5
        Me.lciDuesOf.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.trlsDues
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(910, 85)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'lciDuesOfEmptySpace
        '
        Me.lciDuesOfEmptySpace.AllowHotTrack = False
        Me.lciDuesOfEmptySpace.Location = New System.Drawing.Point(0, 0)
        Me.lciDuesOfEmptySpace.Name = "lciDuesOfEmptySpace"
        Me.lciDuesOfEmptySpace.Size = New System.Drawing.Size(564, 32)
        Me.lciDuesOfEmptySpace.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDuesOfEmptySpace.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPay
        '
        Me.lciPay.Control = Me.btnPay
        Me.lciPay.CustomizationFormText = "LayoutControlItem13"
        Me.lciPay.Location = New System.Drawing.Point(734, 501)
        Me.lciPay.MaxSize = New System.Drawing.Size(184, 52)
        Me.lciPay.MinSize = New System.Drawing.Size(104, 42)
        Me.lciPay.Name = "lciPay"
        Me.lciPay.Size = New System.Drawing.Size(184, 52)
        Me.lciPay.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPay.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPay.TextVisible = False
        '
        'lcgCheque
        '
        Me.lcgCheque.CustomizationFormText = "مشخصات چک یا حواله بانکی"
        Me.lcgCheque.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciChequeNo, Me.lciAccountOwner, Me.lciChequeDate, Me.lciBranchName, Me.lciBankName})
        Me.lcgCheque.Location = New System.Drawing.Point(0, 101)
        Me.lcgCheque.Name = "lcgCheque"
        Me.lcgCheque.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgCheque.Size = New System.Drawing.Size(918, 86)
        Me.lcgCheque.Text = "مشخصات چک یا حواله بانکی"
        Me.lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciChequeNo
        '
        Me.lciChequeNo.Control = Me.txtChequeNo
        Me.lciChequeNo.CustomizationFormText = "شماره:"
        Me.lciChequeNo.Location = New System.Drawing.Point(542, 0)
        Me.lciChequeNo.Name = "lciChequeNo"
        Me.lciChequeNo.Size = New System.Drawing.Size(366, 24)
        Me.lciChequeNo.Text = "شماره:"
        Me.lciChequeNo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciChequeNo.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciChequeNo.TextSize = New System.Drawing.Size(80, 13)
        Me.lciChequeNo.TextToControlDistance = 5
        '
        'lciAccountOwner
        '
        Me.lciAccountOwner.Control = Me.txtAccountOwner
        Me.lciAccountOwner.CustomizationFormText = "به نام :"
        Me.lciAccountOwner.Location = New System.Drawing.Point(244, 24)
        Me.lciAccountOwner.Name = "lciAccountOwner"
        Me.lciAccountOwner.Size = New System.Drawing.Size(664, 34)
        Me.lciAccountOwner.Text = "به نام :"
        Me.lciAccountOwner.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciAccountOwner.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAccountOwner.TextSize = New System.Drawing.Size(80, 13)
        Me.lciAccountOwner.TextToControlDistance = 5
        '
        'lciChequeDate
        '
        Me.lciChequeDate.Control = Me.PersianDatePickerChequeDate
        Me.lciChequeDate.CustomizationFormText = "در تاریخ:"
        Me.lciChequeDate.Location = New System.Drawing.Point(0, 24)
        Me.lciChequeDate.Name = "lciChequeDate"
        Me.lciChequeDate.Size = New System.Drawing.Size(244, 34)
        Me.lciChequeDate.Text = "در تاریخ:"
        Me.lciChequeDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciChequeDate.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciChequeDate.TextSize = New System.Drawing.Size(80, 13)
        Me.lciChequeDate.TextToControlDistance = 5
        '
        'lciBranchName
        '
        Me.lciBranchName.Control = Me.txtBranchName
        Me.lciBranchName.CustomizationFormText = "شعبه:"
        Me.lciBranchName.Location = New System.Drawing.Point(0, 0)
        Me.lciBranchName.Name = "lciBranchName"
        Me.lciBranchName.Size = New System.Drawing.Size(244, 24)
        Me.lciBranchName.Text = "شعبه:"
        Me.lciBranchName.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciBranchName.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciBranchName.TextSize = New System.Drawing.Size(80, 13)
        Me.lciBranchName.TextToControlDistance = 5
        '
        'lciBankName
        '
        Me.lciBankName.Control = Me.cmbBankName
        Me.lciBankName.CustomizationFormText = "بانک:"
        Me.lciBankName.Location = New System.Drawing.Point(244, 0)
        Me.lciBankName.Name = "lciBankName"
        Me.lciBankName.Size = New System.Drawing.Size(298, 24)
        Me.lciBankName.Text = "بانک:"
        Me.lciBankName.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciBankName.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciBankName.TextSize = New System.Drawing.Size(80, 13)
        Me.lciBankName.TextToControlDistance = 5
        '
        'lciOldCredit
        '
        Me.lciOldCredit.Control = Me.txtOldCredit
        Me.lciOldCredit.CustomizationFormText = "بدهکاری/بستانکاری قبلی"
        Me.lciOldCredit.Location = New System.Drawing.Point(0, 0)
        Me.lciOldCredit.Name = "lciOldCredit"
        Me.lciOldCredit.Size = New System.Drawing.Size(171, 32)
        Me.lciOldCredit.Text = "قبلی"
        Me.lciOldCredit.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciOldCredit.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciOldCredit.TextSize = New System.Drawing.Size(52, 13)
        Me.lciOldCredit.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.MemoExEditComment
        Me.LayoutControlItem10.CustomizationFormText = "توضیحات ثبتی:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(171, 339)
        Me.LayoutControlItem10.Name = "LayoutControlItem2"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(747, 24)
        Me.LayoutControlItem10.Text = "توضیحات ثبتی:"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(29, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'lciCalcEditMoney
        '
        Me.lciCalcEditMoney.Control = Me.CalcEditMoney
        Me.lciCalcEditMoney.CustomizationFormText = "مقدار پرداختی:"
        Me.lciCalcEditMoney.Enabled = False
        Me.lciCalcEditMoney.Location = New System.Drawing.Point(350, 32)
        Me.lciCalcEditMoney.Name = "lciCalcEditMoney"
        Me.lciCalcEditMoney.Size = New System.Drawing.Size(568, 40)
        Me.lciCalcEditMoney.Text = "مقدار پرداختی(ریال):"
        Me.lciCalcEditMoney.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciCalcEditMoney.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciCalcEditMoney.TextSize = New System.Drawing.Size(80, 13)
        Me.lciCalcEditMoney.TextToControlDistance = 5
        '
        'lciRefNo
        '
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.CustomizationFormText = "شماره پیگیری:"
        Me.lciRefNo.Location = New System.Drawing.Point(0, 72)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(171, 29)
        Me.lciRefNo.Text = "شماره پیگیری:"
        Me.lciRefNo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciRefNo.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciRefNo.TextSize = New System.Drawing.Size(52, 13)
        Me.lciRefNo.TextToControlDistance = 5
        '
        'lciRecDate
        '
        Me.lciRecDate.Control = Me.PersianDatePickerRecDate
        Me.lciRecDate.CustomizationFormText = "تاریخ واریز:"
        Me.lciRecDate.Location = New System.Drawing.Point(171, 32)
        Me.lciRecDate.Name = "lciRecDate"
        Me.lciRecDate.Size = New System.Drawing.Size(179, 40)
        Me.lciRecDate.Text = "تاریخ واریز:"
        Me.lciRecDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciRecDate.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciRecDate.TextSize = New System.Drawing.Size(54, 13)
        Me.lciRecDate.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtNewCredit
        Me.LayoutControlItem9.CustomizationFormText = "بستانکاری:"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 339)
        Me.LayoutControlItem9.Name = "LayoutControlItem1"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(171, 24)
        Me.LayoutControlItem9.Text = "بستانکاری:"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnClose
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 501)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(110, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(88, 52)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(304, 501)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(24, 52)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.PersonSelector1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(350, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(568, 32)
        Me.LayoutControlItem5.Text = "انتخاب پرداخت کننده"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'lcgCost
        '
        Me.lcgCost.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem25, Me.LayoutControlItem6, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem29, Me.LayoutControlItem12, Me.LayoutControlItem24, Me.LayoutControlItem31, Me.LayoutControlItem18})
        Me.lcgCost.Location = New System.Drawing.Point(0, 383)
        Me.lcgCost.Name = "lcgCost"
        Me.lcgCost.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.lcgCost.Size = New System.Drawing.Size(918, 118)
        Me.lcgCost.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 20)
        Me.lcgCost.Text = "مشخصات هزینه"
        Me.lcgCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PersianDatePickerCostDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(259, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(176, 36)
        Me.LayoutControlItem7.Text = "در تاریخ:"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.GroupSelector1
        Me.LayoutControlItem25.Location = New System.Drawing.Point(132, 0)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(127, 32)
        Me.LayoutControlItem25.Text = "گروه"
        Me.LayoutControlItem25.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem25.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CalcEditCostValue
        Me.LayoutControlItem6.Location = New System.Drawing.Point(435, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(180, 36)
        Me.LayoutControlItem6.Text = "مقدار:"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.txtGroupUsage
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(132, 24)
        Me.LayoutControlItem26.Text = "کاربری گروه:"
        Me.LayoutControlItem26.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(58, 13)
        Me.LayoutControlItem26.TextToControlDistance = 5
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.MemoExEditExpenseComment
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(132, 46)
        Me.LayoutControlItem27.Text = "توضیحات:"
        Me.LayoutControlItem27.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem27.TextToControlDistance = 5
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.SearchLookUpEditProject
        Me.LayoutControlItem29.Location = New System.Drawing.Point(132, 32)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(127, 38)
        Me.LayoutControlItem29.Text = "پروژه:"
        Me.LayoutControlItem29.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(22, 13)
        Me.LayoutControlItem29.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePickerCostStartPeriod
        Me.LayoutControlItem12.Location = New System.Drawing.Point(666, 36)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(240, 34)
        Me.LayoutControlItem12.Text = "از تاریخ:"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(50, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.PersianDatePickerCostEndPeriod
        Me.LayoutControlItem24.Location = New System.Drawing.Point(435, 36)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(231, 34)
        Me.LayoutControlItem24.Text = "تا تاریخ:"
        Me.LayoutControlItem24.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(41, 13)
        Me.LayoutControlItem24.TextToControlDistance = 5
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.CostKindSelector1
        Me.LayoutControlItem31.Location = New System.Drawing.Point(615, 0)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(291, 36)
        Me.LayoutControlItem31.Text = "نوع  هزینه:"
        Me.LayoutControlItem31.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem31.TextToControlDistance = 5
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.ContractorSelector1
        Me.LayoutControlItem18.Location = New System.Drawing.Point(259, 36)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(176, 34)
        Me.LayoutControlItem18.Text = "طرف حساب:"
        Me.LayoutControlItem18.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(33, 13)
        Me.LayoutControlItem18.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 363)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 20)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 20)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(918, 20)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciAccounts
        '
        Me.lciAccounts.Control = Me.cmbAccounts
        Me.lciAccounts.CustomizationFormText = "به حساب:"
        Me.lciAccounts.Location = New System.Drawing.Point(171, 72)
        Me.lciAccounts.Name = "lciAccounts"
        Me.lciAccounts.Size = New System.Drawing.Size(179, 29)
        Me.lciAccounts.Text = "به حساب:"
        Me.lciAccounts.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciAccounts.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciAccounts.TextSize = New System.Drawing.Size(31, 13)
        Me.lciAccounts.TextToControlDistance = 5
        '
        'lciPenalty
        '
        Me.lciPenalty.Control = Me.btnPenalty
        Me.lciPenalty.Location = New System.Drawing.Point(0, 32)
        Me.lciPenalty.MinSize = New System.Drawing.Size(150, 26)
        Me.lciPenalty.Name = "lciPenalty"
        Me.lciPenalty.Size = New System.Drawing.Size(171, 40)
        Me.lciPenalty.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPenalty.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPenalty.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Location = New System.Drawing.Point(88, 501)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(216, 52)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(102, 13)
        Me.LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPOSBANCancelWait
        '
        Me.lciPOSBANCancelWait.Control = Me.btnPOSBANCancelWait
        Me.lciPOSBANCancelWait.Location = New System.Drawing.Point(328, 501)
        Me.lciPOSBANCancelWait.MaxSize = New System.Drawing.Size(140, 42)
        Me.lciPOSBANCancelWait.MinSize = New System.Drawing.Size(140, 42)
        Me.lciPOSBANCancelWait.Name = "lciPOSBANCancelWait"
        Me.lciPOSBANCancelWait.Size = New System.Drawing.Size(140, 52)
        Me.lciPOSBANCancelWait.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPOSBANCancelWait.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPOSBANCancelWait.TextVisible = False
        Me.lciPOSBANCancelWait.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPrintResidForThis
        '
        Me.lciPrintResidForThis.Control = Me.chkPrintResidForThis
        Me.lciPrintResidForThis.Location = New System.Drawing.Point(468, 501)
        Me.lciPrintResidForThis.MaxSize = New System.Drawing.Size(101, 26)
        Me.lciPrintResidForThis.MinSize = New System.Drawing.Size(101, 26)
        Me.lciPrintResidForThis.Name = "lciPrintResidForThis"
        Me.lciPrintResidForThis.Size = New System.Drawing.Size(101, 26)
        Me.lciPrintResidForThis.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPrintResidForThis.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPrintResidForThis.TextVisible = False
        '
        'lciSendSMSForThis
        '
        Me.lciSendSMSForThis.Control = Me.chkSendSMSForThis
        Me.lciSendSMSForThis.Location = New System.Drawing.Point(468, 527)
        Me.lciSendSMSForThis.MaxSize = New System.Drawing.Size(101, 26)
        Me.lciSendSMSForThis.MinSize = New System.Drawing.Size(101, 26)
        Me.lciSendSMSForThis.Name = "lciSendSMSForThis"
        Me.lciSendSMSForThis.Size = New System.Drawing.Size(101, 26)
        Me.lciSendSMSForThis.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSendSMSForThis.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSendSMSForThis.TextVisible = False
        '
        'lciPayWithPOS
        '
        Me.lciPayWithPOS.Control = Me.btnPayWithPOS
        Me.lciPayWithPOS.Location = New System.Drawing.Point(569, 501)
        Me.lciPayWithPOS.MaxSize = New System.Drawing.Size(165, 0)
        Me.lciPayWithPOS.MinSize = New System.Drawing.Size(148, 42)
        Me.lciPayWithPOS.Name = "lciPayWithPOS"
        Me.lciPayWithPOS.Size = New System.Drawing.Size(165, 52)
        Me.lciPayWithPOS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPayWithPOS.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPayWithPOS.TextVisible = False
        '
        'lcgSavabegh
        '
        Me.lcgSavabegh.Control = Me.btnSavabegh
        Me.lcgSavabegh.Enabled = False
        Me.lcgSavabegh.Location = New System.Drawing.Point(171, 0)
        Me.lcgSavabegh.MinSize = New System.Drawing.Size(139, 26)
        Me.lcgSavabegh.Name = "lcgSavabegh"
        Me.lcgSavabegh.Size = New System.Drawing.Size(179, 32)
        Me.lcgSavabegh.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcgSavabegh.TextSize = New System.Drawing.Size(0, 0)
        Me.lcgSavabegh.TextVisible = False
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.tsShowDocumentsAfterPayment)
        Me.LayoutControl2.Controls.Add(Me.tsPrintPenaltiesAsOneRecord)
        Me.LayoutControl2.Controls.Add(Me.tsCalcPenaltyAuto)
        Me.LayoutControl2.Controls.Add(Me.tsShowAdditionalFields)
        Me.LayoutControl2.Controls.Add(Me.tsCanChangeDuesTypeSelection)
        Me.LayoutControl2.Controls.Add(Me.tsReselectPayer)
        Me.LayoutControl2.Controls.Add(Me.tsWithHistory)
        Me.LayoutControl2.Controls.Add(Me.tsRememberLastPayKind)
        Me.LayoutControl2.Controls.Add(Me.tsOnlyResidents)
        Me.LayoutControl2.Controls.Add(Me.tsShowOldResidnetsDues)
        Me.LayoutControl2.Controls.Add(Me.tsOnlyWithUnits)
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Controls.Add(Me.tsShowTenantDuesForOwner)
        Me.LayoutControl2.Controls.Add(Me.tsShowOwnerDuesForTenant)
        Me.LayoutControl2.Controls.Add(Me.tsPrintResid)
        Me.LayoutControl2.Controls.Add(Me.tsAutoCalc)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(945, 282, 450, 400))
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(392, 530)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsShowDocumentsAfterPayment
        '
        Me.tsShowDocumentsAfterPayment.Location = New System.Drawing.Point(4, 256)
        Me.tsShowDocumentsAfterPayment.Name = "tsShowDocumentsAfterPayment"
        Me.tsShowDocumentsAfterPayment.Properties.OffText = "NO"
        Me.tsShowDocumentsAfterPayment.Properties.OnText = "YES"
        Me.tsShowDocumentsAfterPayment.Size = New System.Drawing.Size(158, 24)
        Me.tsShowDocumentsAfterPayment.StyleController = Me.LayoutControl2
        Me.tsShowDocumentsAfterPayment.TabIndex = 105
        '
        'tsPrintPenaltiesAsOneRecord
        '
        Me.tsPrintPenaltiesAsOneRecord.Location = New System.Drawing.Point(4, 228)
        Me.tsPrintPenaltiesAsOneRecord.Name = "tsPrintPenaltiesAsOneRecord"
        Me.tsPrintPenaltiesAsOneRecord.Properties.OffText = "NO"
        Me.tsPrintPenaltiesAsOneRecord.Properties.OnText = "YES"
        Me.tsPrintPenaltiesAsOneRecord.Size = New System.Drawing.Size(158, 24)
        Me.tsPrintPenaltiesAsOneRecord.StyleController = Me.LayoutControl2
        Me.tsPrintPenaltiesAsOneRecord.TabIndex = 106
        '
        'tsCalcPenaltyAuto
        '
        Me.tsCalcPenaltyAuto.Location = New System.Drawing.Point(4, 144)
        Me.tsCalcPenaltyAuto.Name = "tsCalcPenaltyAuto"
        Me.tsCalcPenaltyAuto.Properties.OffText = "NO"
        Me.tsCalcPenaltyAuto.Properties.OnText = "YES"
        Me.tsCalcPenaltyAuto.Size = New System.Drawing.Size(158, 24)
        Me.tsCalcPenaltyAuto.StyleController = Me.LayoutControl2
        Me.tsCalcPenaltyAuto.TabIndex = 93
        '
        'tsShowAdditionalFields
        '
        Me.tsShowAdditionalFields.Location = New System.Drawing.Point(4, 424)
        Me.tsShowAdditionalFields.Name = "tsShowAdditionalFields"
        Me.tsShowAdditionalFields.Properties.OffText = "NO"
        Me.tsShowAdditionalFields.Properties.OnText = "YES"
        Me.tsShowAdditionalFields.Size = New System.Drawing.Size(158, 24)
        Me.tsShowAdditionalFields.StyleController = Me.LayoutControl2
        Me.tsShowAdditionalFields.TabIndex = 105
        '
        'tsCanChangeDuesTypeSelection
        '
        Me.tsCanChangeDuesTypeSelection.Location = New System.Drawing.Point(4, 116)
        Me.tsCanChangeDuesTypeSelection.Name = "tsCanChangeDuesTypeSelection"
        Me.tsCanChangeDuesTypeSelection.Properties.OffText = "NO"
        Me.tsCanChangeDuesTypeSelection.Properties.OnText = "YES"
        Me.tsCanChangeDuesTypeSelection.Size = New System.Drawing.Size(158, 24)
        Me.tsCanChangeDuesTypeSelection.StyleController = Me.LayoutControl2
        Me.tsCanChangeDuesTypeSelection.TabIndex = 93
        '
        'tsReselectPayer
        '
        Me.tsReselectPayer.EditValue = True
        Me.tsReselectPayer.Location = New System.Drawing.Point(4, 284)
        Me.tsReselectPayer.Name = "tsReselectPayer"
        Me.tsReselectPayer.Properties.OffText = "NO"
        Me.tsReselectPayer.Properties.OnText = "YES"
        Me.tsReselectPayer.Size = New System.Drawing.Size(158, 24)
        Me.tsReselectPayer.StyleController = Me.LayoutControl2
        Me.tsReselectPayer.TabIndex = 104
        '
        'tsWithHistory
        '
        Me.tsWithHistory.Location = New System.Drawing.Point(4, 368)
        Me.tsWithHistory.Name = "tsWithHistory"
        Me.tsWithHistory.Properties.OffText = "NO"
        Me.tsWithHistory.Properties.OnText = "YES"
        Me.tsWithHistory.Size = New System.Drawing.Size(158, 24)
        Me.tsWithHistory.StyleController = Me.LayoutControl2
        Me.tsWithHistory.TabIndex = 103
        '
        'tsRememberLastPayKind
        '
        Me.tsRememberLastPayKind.Location = New System.Drawing.Point(4, 396)
        Me.tsRememberLastPayKind.Name = "tsRememberLastPayKind"
        Me.tsRememberLastPayKind.Properties.OffText = "NO"
        Me.tsRememberLastPayKind.Properties.OnText = "YES"
        Me.tsRememberLastPayKind.Size = New System.Drawing.Size(158, 24)
        Me.tsRememberLastPayKind.StyleController = Me.LayoutControl2
        Me.tsRememberLastPayKind.TabIndex = 102
        '
        'tsOnlyResidents
        '
        Me.tsOnlyResidents.Location = New System.Drawing.Point(4, 312)
        Me.tsOnlyResidents.Name = "tsOnlyResidents"
        Me.tsOnlyResidents.Properties.OffText = "NO"
        Me.tsOnlyResidents.Properties.OnText = "YES"
        Me.tsOnlyResidents.Size = New System.Drawing.Size(158, 24)
        Me.tsOnlyResidents.StyleController = Me.LayoutControl2
        Me.tsOnlyResidents.TabIndex = 101
        '
        'tsShowOldResidnetsDues
        '
        Me.tsShowOldResidnetsDues.Location = New System.Drawing.Point(4, 60)
        Me.tsShowOldResidnetsDues.Name = "tsShowOldResidnetsDues"
        Me.tsShowOldResidnetsDues.Properties.OffText = "NO"
        Me.tsShowOldResidnetsDues.Properties.OnText = "YES"
        Me.tsShowOldResidnetsDues.Size = New System.Drawing.Size(158, 24)
        Me.tsShowOldResidnetsDues.StyleController = Me.LayoutControl2
        Me.tsShowOldResidnetsDues.TabIndex = 100
        '
        'tsOnlyWithUnits
        '
        Me.tsOnlyWithUnits.EditValue = True
        Me.tsOnlyWithUnits.Location = New System.Drawing.Point(4, 340)
        Me.tsOnlyWithUnits.Name = "tsOnlyWithUnits"
        Me.tsOnlyWithUnits.Properties.OffText = "NO"
        Me.tsOnlyWithUnits.Properties.OnText = "YES"
        Me.tsOnlyWithUnits.Size = New System.Drawing.Size(158, 24)
        Me.tsOnlyWithUnits.StyleController = Me.LayoutControl2
        Me.tsOnlyWithUnits.TabIndex = 93
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 200)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "NO"
        Me.tsSendSMS.Properties.OnText = "YES"
        Me.tsSendSMS.Size = New System.Drawing.Size(158, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 17
        '
        'tsShowTenantDuesForOwner
        '
        Me.tsShowTenantDuesForOwner.Location = New System.Drawing.Point(4, 32)
        Me.tsShowTenantDuesForOwner.Name = "tsShowTenantDuesForOwner"
        Me.tsShowTenantDuesForOwner.Properties.OffText = "NO"
        Me.tsShowTenantDuesForOwner.Properties.OnText = "YES"
        Me.tsShowTenantDuesForOwner.Size = New System.Drawing.Size(158, 24)
        Me.tsShowTenantDuesForOwner.StyleController = Me.LayoutControl2
        Me.tsShowTenantDuesForOwner.TabIndex = 16
        '
        'tsShowOwnerDuesForTenant
        '
        Me.tsShowOwnerDuesForTenant.Location = New System.Drawing.Point(4, 4)
        Me.tsShowOwnerDuesForTenant.Name = "tsShowOwnerDuesForTenant"
        Me.tsShowOwnerDuesForTenant.Properties.OffText = "NO"
        Me.tsShowOwnerDuesForTenant.Properties.OnText = "YES"
        Me.tsShowOwnerDuesForTenant.Size = New System.Drawing.Size(158, 24)
        Me.tsShowOwnerDuesForTenant.StyleController = Me.LayoutControl2
        Me.tsShowOwnerDuesForTenant.TabIndex = 15
        '
        'tsPrintResid
        '
        Me.tsPrintResid.EditValue = True
        Me.tsPrintResid.Location = New System.Drawing.Point(4, 172)
        Me.tsPrintResid.Name = "tsPrintResid"
        Me.tsPrintResid.Properties.OffText = "NO"
        Me.tsPrintResid.Properties.OnText = "YES"
        Me.tsPrintResid.Size = New System.Drawing.Size(158, 24)
        Me.tsPrintResid.StyleController = Me.LayoutControl2
        Me.tsPrintResid.TabIndex = 14
        '
        'tsAutoCalc
        '
        Me.tsAutoCalc.EditValue = True
        Me.tsAutoCalc.Location = New System.Drawing.Point(4, 88)
        Me.tsAutoCalc.Name = "tsAutoCalc"
        Me.tsAutoCalc.Properties.OffText = "NO"
        Me.tsAutoCalc.Properties.OnText = "YES"
        Me.tsAutoCalc.Size = New System.Drawing.Size(158, 24)
        Me.tsAutoCalc.StyleController = Me.LayoutControl2
        Me.tsAutoCalc.TabIndex = 13
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem2, Me.LayoutControlItem8, Me.LayoutControlItem14, Me.lciSendSMS, Me.EmptySpaceItem4, Me.lciOnlyWithUnits, Me.LayoutControlItem22, Me.LayoutControlItem17, Me.LayoutControlItem21, Me.LayoutControlItem23, Me.LayoutControlItem3, Me.LayoutControlItem1, Me.LayoutControlItem13, Me.lciCalcPenaltyAuto, Me.lciPrintPenaltiesAsOneRecord, Me.LayoutControlItem30})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(392, 530)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.tsAutoCalc
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem11.Name = "LayoutControlItem9"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem11.Text = "پیشنهاد خودکار واریزی بر اساس مانده و قیمتهای قبلی"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsPrintResid
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem2.Name = "LayoutControlItem6"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem2.Text = "ارسال خودکار رسید بعد واریزی بر روی چاپگر پیشفرض"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.tsShowOwnerDuesForTenant
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem10"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem8.Text = "نمایش عوارض مالکین به صورت قبض کار مستاجر"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsShowTenantDuesForOwner
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem14.Name = "LayoutControlItem16"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem14.Text = "نمایش عوارض مستاجرین به صورت قبض کار مالک"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(223, 13)
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 196)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(388, 28)
        Me.lciSendSMS.Text = "ارسال خودکار پیامک بعد ثبت واریز بانکی"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(223, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 448)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(388, 78)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciOnlyWithUnits
        '
        Me.lciOnlyWithUnits.Control = Me.tsOnlyWithUnits
        Me.lciOnlyWithUnits.Location = New System.Drawing.Point(0, 336)
        Me.lciOnlyWithUnits.Name = "lciOnlyWithUnits"
        Me.lciOnlyWithUnits.Size = New System.Drawing.Size(388, 28)
        Me.lciOnlyWithUnits.Text = "نمایش فقط واحدهایی که عوارض جاری دارند."
        Me.lciOnlyWithUnits.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.tsShowOldResidnetsDues
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem22.Text = "نمایش بدهکاریهای قدیمی ساکنین بعد از خروج"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.tsOnlyResidents
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 308)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem17.Text = "نمایش فقط شارژهای ساکنین قدیمی و فعلی"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.tsRememberLastPayKind
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 392)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem21.Text = "پیش فرض شدن نوع پرداخت از آخرین واریز ثبت شده بر"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.tsWithHistory
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 364)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem23.Text = "نمایش تاریخچه بدهکاری/بستانکاری قبلی واحدها"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsReselectPayer
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 280)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem3.Text = "پیشنهاد خودکار تکمیل فیلد پرداخت کننده"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tsCanChangeDuesTypeSelection
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 112)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem1.Text = "نوع عوارض به صورت پیشفرض"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.tsShowAdditionalFields
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 420)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem13.Text = "نمایش فیلدهای متنی اضافی در فرم پرداخت"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(223, 13)
        '
        'lciCalcPenaltyAuto
        '
        Me.lciCalcPenaltyAuto.Control = Me.tsCalcPenaltyAuto
        Me.lciCalcPenaltyAuto.Location = New System.Drawing.Point(0, 140)
        Me.lciCalcPenaltyAuto.Name = "lciCalcPenaltyAuto"
        Me.lciCalcPenaltyAuto.Size = New System.Drawing.Size(388, 28)
        Me.lciCalcPenaltyAuto.Text = "محاسبه  خودکار جریمه"
        Me.lciCalcPenaltyAuto.TextSize = New System.Drawing.Size(223, 13)
        '
        'lciPrintPenaltiesAsOneRecord
        '
        Me.lciPrintPenaltiesAsOneRecord.Control = Me.tsPrintPenaltiesAsOneRecord
        Me.lciPrintPenaltiesAsOneRecord.Location = New System.Drawing.Point(0, 224)
        Me.lciPrintPenaltiesAsOneRecord.Name = "lciPrintPenaltiesAsOneRecord"
        Me.lciPrintPenaltiesAsOneRecord.Size = New System.Drawing.Size(388, 28)
        Me.lciPrintPenaltiesAsOneRecord.Text = "جمع جریمه ها و چاپ به صورت یک فقره برای قبوض دیر پ"
        Me.lciPrintPenaltiesAsOneRecord.TextSize = New System.Drawing.Size(223, 13)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.tsShowDocumentsAfterPayment
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 252)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(388, 28)
        Me.LayoutControlItem30.Text = "نمایش اسناد ثبت شده قبل از پرداخت دریافت وجه کار"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(223, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = CType(1, DevExpress.XtraBars.Docking.VerticalTextOrientation)
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(922, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 557)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c64796ac-5a83-4f27-b436-cb96341081ee")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(401, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(401, 557)
        Me.DockPanel1.Text = "تنظیمات فرم پرداخت"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(392, 530)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'TimerPreSelect
        '
        Me.TimerPreSelect.Interval = 250
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(85, 217)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me.btnPay
        Me.FlyoutPanel1.Size = New System.Drawing.Size(369, 40)
        Me.FlyoutPanel1.TabIndex = 90
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(369, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "پرداخت شما با موفقیت ثبت شد."
        '
        'optDaryafteVajh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(960, 557)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDaryafteVajh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پرداخت و رسید"
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkSendSMSForThis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrintResidForThis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxDueType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesOf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesOfEmptySpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccountOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciBranchName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOldCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCalcEditMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPOSBANCancelWait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintResidForThis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMSForThis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayWithPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSavabegh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsShowDocumentsAfterPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintPenaltiesAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCalcPenaltyAuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowAdditionalFields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCanChangeDuesTypeSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsReselectPayer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithHistory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsRememberLastPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsOnlyResidents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowOldResidnetsDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsOnlyWithUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowTenantDuesForOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowOwnerDuesForTenant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintResid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsAutoCalc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOnlyWithUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCalcPenaltyAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintPenaltiesAsOneRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
