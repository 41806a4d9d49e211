Partial Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTarazMali))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression6 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.tsPrintTypeInTitles = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithDisabledAccounts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithAccountsInfo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.tsWithAdditionalInfo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbGroupExpensesBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbGroupDuesBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccounts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem56 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem57 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciWithAccountsInfo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgWithDisabledAccounts = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciWithDisabledAccounts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtIssuedCheques = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtRecCheques = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUnknownPayments = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtSummaryRec = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtObligationsRemained = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtAllInAmount = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtAllOutAmount = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtSummaryRemained = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtDiscountsRegged = New DevExpress.XtraEditors.TextEdit()
        Me.txtStockRemained = New DevExpress.XtraEditors.TextEdit()
        Me.txtStockBefore = New DevExpress.XtraEditors.TextEdit()
        Me.txtObligationsBefore = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtraPaid = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtraPaidBefore = New DevExpress.XtraEditors.TextEdit()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBandIn = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colInTitle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInReceived = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBandOut = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colOutTitle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colOutPaid = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRemained = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.grdAccountsInfo = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAccountsInfo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolInc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolDec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.grdcolTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccount = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.grdcolMandeh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.lcgSummary = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgMotalebat = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem51 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgAmalkard = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem50 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAllInAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExtraPaid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciObligationsRemained = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgCheques = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciRecCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciIssuedCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgBefore = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem49 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciObligationsBefore = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExtraPaidBefore = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgAccountsInfo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem52 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintTypeInTitles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithDisabledAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithAccountsInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithAdditionalInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupDuesBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciWithAccountsInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgWithDisabledAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciWithDisabledAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtIssuedCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnknownPayments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummaryRec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObligationsRemained.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllInAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllOutAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummaryRemained.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscountsRegged.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockRemained.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockBefore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObligationsBefore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtraPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtraPaidBefore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAccountsInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAccountsInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgMotalebat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAmalkard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAllInAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExtraPaid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciObligationsRemained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciObligationsBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExtraPaidBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgAccountsInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(5, 419)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(310, 38)
        Me.btnCalc.StyleController = Me.LayoutControl2
        Me.btnCalc.TabIndex = 10
        Me.btnCalc.Text = "نمایش گزارش"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl2.Controls.Add(Me.tsPrintTypeInTitles)
        Me.LayoutControl2.Controls.Add(Me.tsWithDisabledAccounts)
        Me.LayoutControl2.Controls.Add(Me.tsWithAccountsInfo)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl2.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl2.Controls.Add(Me.tsWithAdditionalInfo)
        Me.LayoutControl2.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl2.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl2.Controls.Add(Me.cmbGroupExpensesBy)
        Me.LayoutControl2.Controls.Add(Me.cmbGroupDuesBy)
        Me.LayoutControl2.Controls.Add(Me.btnCalc)
        Me.LayoutControl2.Controls.Add(Me.btnClose)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup4
        Me.LayoutControl2.Size = New System.Drawing.Size(320, 626)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(5, 461)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(310, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl2
        Me.DropDownButtonPrint.TabIndex = 75
        Me.DropDownButtonPrint.Text = "خروجی گزارش"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "محصول برنامه اکسل"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1170, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 626)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1170, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 626)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1170, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 626)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ لیست"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'tsPrintTypeInTitles
        '
        Me.tsPrintTypeInTitles.EditValue = True
        Me.tsPrintTypeInTitles.Location = New System.Drawing.Point(5, 391)
        Me.tsPrintTypeInTitles.Name = "tsPrintTypeInTitles"
        Me.tsPrintTypeInTitles.Properties.OffText = "فعال کردن"
        Me.tsPrintTypeInTitles.Properties.OnText = "غیر فعال کردن"
        Me.tsPrintTypeInTitles.Size = New System.Drawing.Size(168, 24)
        Me.tsPrintTypeInTitles.StyleController = Me.LayoutControl2
        Me.tsPrintTypeInTitles.TabIndex = 8
        '
        'tsWithDisabledAccounts
        '
        Me.tsWithDisabledAccounts.EditValue = True
        Me.tsWithDisabledAccounts.Location = New System.Drawing.Point(8, 216)
        Me.tsWithDisabledAccounts.Name = "tsWithDisabledAccounts"
        Me.tsWithDisabledAccounts.Properties.OffText = "فعال کردن"
        Me.tsWithDisabledAccounts.Properties.OnText = "غیر فعال کردن"
        Me.tsWithDisabledAccounts.Size = New System.Drawing.Size(142, 24)
        Me.tsWithDisabledAccounts.StyleController = Me.LayoutControl2
        Me.tsWithDisabledAccounts.TabIndex = 84
        '
        'tsWithAccountsInfo
        '
        Me.tsWithAccountsInfo.EditValue = True
        Me.tsWithAccountsInfo.Location = New System.Drawing.Point(5, 185)
        Me.tsWithAccountsInfo.Name = "tsWithAccountsInfo"
        Me.tsWithAccountsInfo.Properties.OffText = "فعال کردن"
        Me.tsWithAccountsInfo.Properties.OnText = "غیر فعال کردن"
        Me.tsWithAccountsInfo.Size = New System.Drawing.Size(168, 24)
        Me.tsWithAccountsInfo.StyleController = Me.LayoutControl2
        Me.tsWithAccountsInfo.TabIndex = 5
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(10, 28)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "YOUR_DATEPICKER_SERIAL"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(288, 30)
        Me.PersianDatePicker1.TabIndex = 0
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(5, 101)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(258, 28)
        Me.GroupSelector1.TabIndex = 2
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(10, 62)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "YOUR_DATEPICKER_SERIAL"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(289, 30)
        Me.PersianDatePicker2.TabIndex = 1
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(5, 133)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(274, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl2
        Me.cmbAccounts.TabIndex = 3
        '
        'tsWithAdditionalInfo
        '
        Me.tsWithAdditionalInfo.EditValue = True
        Me.tsWithAdditionalInfo.Location = New System.Drawing.Point(5, 157)
        Me.tsWithAdditionalInfo.Name = "tsWithAdditionalInfo"
        Me.tsWithAdditionalInfo.Properties.OffText = "فعال کردن"
        Me.tsWithAdditionalInfo.Properties.OnText = "غیر فعال کردن"
        Me.tsWithAdditionalInfo.Size = New System.Drawing.Size(168, 24)
        Me.tsWithAdditionalInfo.StyleController = Me.LayoutControl2
        Me.tsWithAdditionalInfo.TabIndex = 4
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(5, 247)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "سر رسید"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "واریز")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(168, 64)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl2
        Me.rdgrpChequeDateType.TabIndex = 6
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(5, 315)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "فعال کردن"
        Me.tsCheckChequeDate.Properties.OnText = "غیر فعال کردن"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(168, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl2
        Me.tsCheckChequeDate.TabIndex = 7
        '
        'cmbGroupExpensesBy
        '
        Me.cmbGroupExpensesBy.EditValue = "دسته بندی"
        Me.cmbGroupExpensesBy.Location = New System.Drawing.Point(5, 343)
        Me.cmbGroupExpensesBy.Name = "cmbGroupExpensesBy"
        Me.cmbGroupExpensesBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupExpensesBy.Properties.Items.AddRange(New Object() {"دسته بندی", "اشخاص", "پروژه", "حسابها"})
        Me.cmbGroupExpensesBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupExpensesBy.Size = New System.Drawing.Size(168, 20)
        Me.cmbGroupExpensesBy.StyleController = Me.LayoutControl2
        Me.cmbGroupExpensesBy.TabIndex = 8
        '
        'cmbGroupDuesBy
        '
        Me.cmbGroupDuesBy.EditValue = "دسته بندی"
        Me.cmbGroupDuesBy.Location = New System.Drawing.Point(5, 367)
        Me.cmbGroupDuesBy.Name = "cmbGroupDuesBy"
        Me.cmbGroupDuesBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupDuesBy.Properties.Items.AddRange(New Object() {"دسته بندی", "اشخاص", "پروژه", "حسابها"})
        Me.cmbGroupDuesBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupDuesBy.Size = New System.Drawing.Size(168, 20)
        Me.cmbGroupDuesBy.StyleController = Me.LayoutControl2
        Me.cmbGroupDuesBy.TabIndex = 9
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 583)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(310, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "بازگشت"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem4, Me.lciGroup, Me.LayoutControlGroup5, Me.lciAccounts, Me.LayoutControlItem5, Me.lciChequeDateType, Me.lciCheckChequeDate, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.lciWithAccountsInfo, Me.lcgWithDisabledAccounts, Me.LayoutControlItem7, Me.LayoutControlItem11})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(320, 626)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 498)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(314, 80)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciGroup
        '
        Me.lciGroup.Control = Me.GroupSelector1
        Me.lciGroup.Location = New System.Drawing.Point(0, 96)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(314, 32)
        Me.lciGroup.Text = "گروه"
        Me.lciGroup.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciGroup.TextSize = New System.Drawing.Size(47, 13)
        Me.lciGroup.TextToControlDistance = 5
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem9})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(314, 96)
        Me.LayoutControlGroup5.Text = "پیش تنظیمات تاریخ"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.PersianDatePicker1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(304, 34)
        Me.LayoutControlItem10.Text = "از"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.PersianDatePicker2
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(304, 34)
        Me.LayoutControlItem9.Text = "تا"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'lciAccounts
        '
        Me.lciAccounts.Control = Me.cmbAccounts
        Me.lciAccounts.Location = New System.Drawing.Point(0, 128)
        Me.lciAccounts.Name = "lciAccounts"
        Me.lciAccounts.Size = New System.Drawing.Size(314, 24)
        Me.lciAccounts.Text = "حساب"
        Me.lciAccounts.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciAccounts.TextSize = New System.Drawing.Size(31, 13)
        Me.lciAccounts.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.tsWithAdditionalInfo
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 152)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(314, 28)
        Me.LayoutControlItem5.Text = "خلاصه"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(139, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(0, 242)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 68)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(209, 68)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(314, 68)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "تاریخ نمایشی چک"
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(139, 13)
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(0, 310)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(314, 28)
        Me.lciCheckChequeDate.Text = "سر رسید چک بعنوان واریز یا پرداخت"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.cmbGroupExpensesBy
        Me.LayoutControlItem56.Location = New System.Drawing.Point(0, 338)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem56.Text = "گروه بندی هزینه ها بر اساس"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.cmbGroupDuesBy
        Me.LayoutControlItem57.Location = New System.Drawing.Point(0, 362)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem57.Text = "گروه بندی طلب ها بر اساس"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCalc
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 414)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(314, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 578)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(314, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciWithAccountsInfo
        '
        Me.lciWithAccountsInfo.Control = Me.tsWithAccountsInfo
        Me.lciWithAccountsInfo.Location = New System.Drawing.Point(0, 180)
        Me.lciWithAccountsInfo.Name = "lciWithAccountsInfo"
        Me.lciWithAccountsInfo.Size = New System.Drawing.Size(314, 28)
        Me.lciWithAccountsInfo.Text = "تفکیک حساب ها"
        Me.lciWithAccountsInfo.TextSize = New System.Drawing.Size(139, 13)
        '
        'lcgWithDisabledAccounts
        '
        Me.lcgWithDisabledAccounts.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciWithDisabledAccounts})
        Me.lcgWithDisabledAccounts.Location = New System.Drawing.Point(0, 208)
        Me.lcgWithDisabledAccounts.Name = "lcgWithDisabledAccounts"
        Me.lcgWithDisabledAccounts.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 20, 0, 0)
        Me.lcgWithDisabledAccounts.Size = New System.Drawing.Size(314, 34)
        Me.lcgWithDisabledAccounts.TextVisible = False
        '
        'lciWithDisabledAccounts
        '
        Me.lciWithDisabledAccounts.Control = Me.tsWithDisabledAccounts
        Me.lciWithDisabledAccounts.Location = New System.Drawing.Point(0, 0)
        Me.lciWithDisabledAccounts.Name = "lciWithDisabledAccounts"
        Me.lciWithDisabledAccounts.Size = New System.Drawing.Size(288, 28)
        Me.lciWithDisabledAccounts.Text = "حساب های غیر فعال"
        Me.lciWithDisabledAccounts.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.tsPrintTypeInTitles
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 386)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(314, 28)
        Me.LayoutControlItem7.Text = "مختصر چاپ عناوین"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 456)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(314, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.txtIssuedCheques)
        Me.LayoutControl1.Controls.Add(Me.txtRecCheques)
        Me.LayoutControl1.Controls.Add(Me.txtUnknownPayments)
        Me.LayoutControl1.Controls.Add(Me.txtSummaryRec)
        Me.LayoutControl1.Controls.Add(Me.txtObligationsRemained)
        Me.LayoutControl1.Controls.Add(Me.txtAllInAmount)
        Me.LayoutControl1.Controls.Add(Me.txtAllOutAmount)
        Me.LayoutControl1.Controls.Add(Me.txtSummaryRemained)
        Me.LayoutControl1.Controls.Add(Me.txtDiscountsRegged)
        Me.LayoutControl1.Controls.Add(Me.txtStockRemained)
        Me.LayoutControl1.Controls.Add(Me.txtStockBefore)
        Me.LayoutControl1.Controls.Add(Me.txtObligationsBefore)
        Me.LayoutControl1.Controls.Add(Me.txtExtraPaid)
        Me.LayoutControl1.Controls.Add(Me.txtExtraPaidBefore)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.grdAccountsInfo)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1083, 238, 362, 475)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(845, 626)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtIssuedCheques
        '
        Me.txtIssuedCheques.Location = New System.Drawing.Point(385, 282)
        Me.txtIssuedCheques.Name = "txtIssuedCheques"
        Me.txtIssuedCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtIssuedCheques.Size = New System.Drawing.Size(189, 20)
        Me.txtIssuedCheques.StyleController = Me.LayoutControl1
        Me.txtIssuedCheques.TabIndex = 25
        '
        'txtRecCheques
        '
        Me.txtRecCheques.Location = New System.Drawing.Point(385, 258)
        Me.txtRecCheques.Name = "txtRecCheques"
        Me.txtRecCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtRecCheques.Size = New System.Drawing.Size(189, 20)
        Me.txtRecCheques.StyleController = Me.LayoutControl1
        Me.txtRecCheques.TabIndex = 24
        '
        'txtUnknownPayments
        '
        Me.txtUnknownPayments.Location = New System.Drawing.Point(382, 309)
        Me.txtUnknownPayments.Name = "txtUnknownPayments"
        Me.txtUnknownPayments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtUnknownPayments.Size = New System.Drawing.Size(195, 20)
        Me.txtUnknownPayments.StyleController = Me.LayoutControl1
        Me.txtUnknownPayments.TabIndex = 25
        '
        'txtSummaryRec
        '
        Me.txtSummaryRec.Location = New System.Drawing.Point(382, 450)
        Me.txtSummaryRec.Name = "txtSummaryRec"
        Me.txtSummaryRec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtSummaryRec.Size = New System.Drawing.Size(195, 20)
        Me.txtSummaryRec.StyleController = Me.LayoutControl1
        Me.txtSummaryRec.TabIndex = 39
        '
        'txtObligationsRemained
        '
        Me.txtObligationsRemained.Location = New System.Drawing.Point(382, 357)
        Me.txtObligationsRemained.Name = "txtObligationsRemained"
        Me.txtObligationsRemained.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtObligationsRemained.Size = New System.Drawing.Size(195, 20)
        Me.txtObligationsRemained.StyleController = Me.LayoutControl1
        Me.txtObligationsRemained.TabIndex = 24
        '
        'txtAllInAmount
        '
        Me.txtAllInAmount.Location = New System.Drawing.Point(382, 183)
        Me.txtAllInAmount.Name = "txtAllInAmount"
        Me.txtAllInAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtAllInAmount.Size = New System.Drawing.Size(195, 20)
        Me.txtAllInAmount.StyleController = Me.LayoutControl1
        Me.txtAllInAmount.TabIndex = 24
        '
        'txtAllOutAmount
        '
        Me.txtAllOutAmount.Location = New System.Drawing.Point(382, 207)
        Me.txtAllOutAmount.Name = "txtAllOutAmount"
        Me.txtAllOutAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtAllOutAmount.Size = New System.Drawing.Size(195, 20)
        Me.txtAllOutAmount.StyleController = Me.LayoutControl1
        Me.txtAllOutAmount.TabIndex = 23
        '
        'txtSummaryRemained
        '
        Me.txtSummaryRemained.Location = New System.Drawing.Point(382, 474)
        Me.txtSummaryRemained.Name = "txtSummaryRemained"
        Me.txtSummaryRemained.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtSummaryRemained.Size = New System.Drawing.Size(195, 20)
        Me.txtSummaryRemained.StyleController = Me.LayoutControl1
        Me.txtSummaryRemained.TabIndex = 38
        '
        'txtDiscountsRegged
        '
        Me.txtDiscountsRegged.Location = New System.Drawing.Point(382, 426)
        Me.txtDiscountsRegged.Name = "txtDiscountsRegged"
        Me.txtDiscountsRegged.Properties.ReadOnly = True
        Me.txtDiscountsRegged.Properties.UseReadOnlyAppearance = False
        Me.txtDiscountsRegged.Size = New System.Drawing.Size(195, 20)
        Me.txtDiscountsRegged.StyleController = Me.LayoutControl1
        Me.txtDiscountsRegged.TabIndex = 95
        '
        'txtStockRemained
        '
        Me.txtStockRemained.Location = New System.Drawing.Point(382, 231)
        Me.txtStockRemained.Name = "txtStockRemained"
        Me.txtStockRemained.Properties.ReadOnly = True
        Me.txtStockRemained.Properties.UseReadOnlyAppearance = False
        Me.txtStockRemained.Size = New System.Drawing.Size(195, 20)
        Me.txtStockRemained.StyleController = Me.LayoutControl1
        Me.txtStockRemained.TabIndex = 16
        '
        'txtStockBefore
        '
        Me.txtStockBefore.Location = New System.Drawing.Point(382, 69)
        Me.txtStockBefore.Name = "txtStockBefore"
        Me.txtStockBefore.Properties.ReadOnly = True
        Me.txtStockBefore.Properties.UseReadOnlyAppearance = False
        Me.txtStockBefore.Size = New System.Drawing.Size(195, 20)
        Me.txtStockBefore.StyleController = Me.LayoutControl1
        Me.txtStockBefore.TabIndex = 15
        '
        'txtObligationsBefore
        '
        Me.txtObligationsBefore.Location = New System.Drawing.Point(382, 93)
        Me.txtObligationsBefore.Name = "txtObligationsBefore"
        Me.txtObligationsBefore.Properties.ReadOnly = True
        Me.txtObligationsBefore.Properties.UseReadOnlyAppearance = False
        Me.txtObligationsBefore.Size = New System.Drawing.Size(195, 20)
        Me.txtObligationsBefore.StyleController = Me.LayoutControl1
        Me.txtObligationsBefore.TabIndex = 45
        '
        'txtExtraPaid
        '
        Me.txtExtraPaid.Location = New System.Drawing.Point(382, 333)
        Me.txtExtraPaid.Name = "txtExtraPaid"
        Me.txtExtraPaid.Properties.ReadOnly = True
        Me.txtExtraPaid.Properties.UseReadOnlyAppearance = False
        Me.txtExtraPaid.Size = New System.Drawing.Size(195, 20)
        Me.txtExtraPaid.StyleController = Me.LayoutControl1
        Me.txtExtraPaid.TabIndex = 44
        '
        'txtExtraPaidBefore
        '
        Me.txtExtraPaidBefore.Location = New System.Drawing.Point(382, 117)
        Me.txtExtraPaidBefore.Name = "txtExtraPaidBefore"
        Me.txtExtraPaidBefore.Properties.ReadOnly = True
        Me.txtExtraPaidBefore.Properties.UseReadOnlyAppearance = False
        Me.txtExtraPaidBefore.Size = New System.Drawing.Size(195, 20)
        Me.txtExtraPaidBefore.StyleController = Me.LayoutControl1
        Me.txtExtraPaidBefore.TabIndex = 43
        '
        'grdResult
        '
        Me.grdResult.DataMember = "CustomObjectGrouping"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین ردیف"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین ردیف"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "ردیف بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "ده ردیف جلو"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "ردیف قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "ده ردیف یقب"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(17, 39)
        Me.grdResult.MainView = Me.BandedGridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(811, 570)
        Me.grdResult.TabIndex = 8
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.BandedGridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.BandedGridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.BandedGridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BandedGridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BandedGridView1.AppearancePrint.Row.Options.UseFont = True
        Me.BandedGridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.BandedGridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBandIn, Me.gridBandOut})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colInTitle, Me.colInReceived, Me.colOutPaid, Me.colOutTitle, Me.colRemained})
        Me.BandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(853, 577, 222, 219)
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "ForGroups"
        FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleExpression1.Appearance.Options.UseFont = True
        FormatConditionRuleExpression1.Expression = "[RowType] == 2"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "Norm"
        FormatConditionRuleExpression2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression2.Appearance.Options.UseFont = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[Group1] And [Group1].IndexOf([تحت تيمار]) >=0"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Name = "Zero"
        FormatConditionRuleExpression3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        FormatConditionRuleExpression3.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        FormatConditionRuleExpression3.Appearance.Options.UseFont = True
        FormatConditionRuleExpression3.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression3.Expression = "[Group1] And [Group1].IndexOf([ماندی]) >=0"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Name = "تكميليها"
        FormatConditionRuleExpression4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        FormatConditionRuleExpression4.Appearance.Options.UseFont = True
        FormatConditionRuleExpression4.Expression = "[RowType] == 3"
        GridFormatRule4.Rule = FormatConditionRuleExpression4
        GridFormatRule5.ApplyToRow = True
        GridFormatRule5.Name = "Sum"
        FormatConditionRuleExpression5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        FormatConditionRuleExpression5.Appearance.ForeColor = System.Drawing.Color.Blue
        FormatConditionRuleExpression5.Appearance.Options.UseFont = True
        FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression5.Expression = "[Group1] = '-1'"
        GridFormatRule5.Rule = FormatConditionRuleExpression5
        GridFormatRule6.ApplyToRow = True
        GridFormatRule6.Name = "Mandi"
        FormatConditionRuleExpression6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleExpression6.Appearance.ForeColor = System.Drawing.Color.Gray
        FormatConditionRuleExpression6.Appearance.Options.UseFont = True
        FormatConditionRuleExpression6.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression6.Expression = "[Group1] = '-2'"
        GridFormatRule6.Rule = FormatConditionRuleExpression6
        Me.BandedGridView1.FormatRules.Add(GridFormatRule1)
        Me.BandedGridView1.FormatRules.Add(GridFormatRule2)
        Me.BandedGridView1.FormatRules.Add(GridFormatRule3)
        Me.BandedGridView1.FormatRules.Add(GridFormatRule4)
        Me.BandedGridView1.FormatRules.Add(GridFormatRule5)
        Me.BandedGridView1.FormatRules.Add(GridFormatRule6)
        Me.BandedGridView1.GridControl = Me.grdResult
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.BandedGridView1.OptionsFind.ShowCloseButton = False
        Me.BandedGridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.BandedGridView1.OptionsPrint.PrintFilterInfo = True
        Me.BandedGridView1.OptionsPrint.PrintFooter = False
        Me.BandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BandedGridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.BandedGridView1.OptionsView.EnableAppearanceOddRow = True
        Me.BandedGridView1.OptionsView.RowAutoHeight = True
        Me.BandedGridView1.OptionsView.ShowFooter = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.ViewCaption = "نمایش داده شده از اندرویدی"
        '
        'GridBandIn
        '
        Me.GridBandIn.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBandIn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBandIn.Caption = "واریزی ها"
        Me.GridBandIn.Columns.Add(Me.colInTitle)
        Me.GridBandIn.Columns.Add(Me.colInReceived)
        Me.GridBandIn.Name = "GridBandIn"
        Me.GridBandIn.VisibleIndex = 0
        Me.GridBandIn.Width = 195
        '
        'colInTitle
        '
        Me.colInTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colInTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colInTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInTitle.Caption = "شرح"
        Me.colInTitle.FieldName = "ColWithoutPayment"
        Me.colInTitle.Name = "BandedGridColumn2"
        Me.colInTitle.OptionsColumn.AllowEdit = False
        Me.colInTitle.OptionsColumn.AllowFocus = False
        Me.colInTitle.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colInTitle.Visible = True
        '
        'colInReceived
        '
        Me.colInReceived.AppearanceCell.Options.UseTextOptions = True
        Me.colInReceived.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInReceived.AppearanceHeader.Options.UseTextOptions = True
        Me.colInReceived.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInReceived.Caption = "مبلغ"
        Me.colInReceived.DisplayFormat.FormatString = "n0"
        Me.colInReceived.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInReceived.FieldName = "ColInAmount"
        Me.colInReceived.MinWidth = 80
        Me.colInReceived.Name = "BandedGridColumn3"
        Me.colInReceived.OptionsColumn.AllowEdit = False
        Me.colInReceived.OptionsColumn.AllowFocus = False
        Me.colInReceived.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colInReceived.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColInAmount", "{0:n0}")})
        Me.colInReceived.Visible = True
        Me.colInReceived.Width = 120
        '
        'gridBandOut
        '
        Me.gridBandOut.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBandOut.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBandOut.Caption = "پرداختی ها"
        Me.gridBandOut.Columns.Add(Me.colOutTitle)
        Me.gridBandOut.Columns.Add(Me.colOutPaid)
        Me.gridBandOut.Columns.Add(Me.colRemained)
        Me.gridBandOut.Name = "gridBandOut"
        Me.gridBandOut.VisibleIndex = 1
        Me.gridBandOut.Width = 200
        '
        'colOutTitle
        '
        Me.colOutTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colOutTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOutTitle.Caption = "شرح"
        Me.colOutTitle.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colOutTitle.FieldName = "ColWithoutReceive"
        Me.colOutTitle.MinWidth = 80
        Me.colOutTitle.Name = "BandedGridColumn5"
        Me.colOutTitle.OptionsColumn.AllowEdit = False
        Me.colOutTitle.OptionsColumn.AllowFocus = False
        Me.colOutTitle.Visible = True
        Me.colOutTitle.Width = 80
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colOutPaid
        '
        Me.colOutPaid.AppearanceCell.Options.UseTextOptions = True
        Me.colOutPaid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOutPaid.AppearanceHeader.Options.UseTextOptions = True
        Me.colOutPaid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOutPaid.Caption = "مبلغ پرداختی"
        Me.colOutPaid.DisplayFormat.FormatString = "n0"
        Me.colOutPaid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOutPaid.FieldName = "ColOutAmount"
        Me.colOutPaid.MinWidth = 80
        Me.colOutPaid.Name = "BandedGridColumn10"
        Me.colOutPaid.OptionsColumn.AllowEdit = False
        Me.colOutPaid.OptionsColumn.AllowFocus = False
        Me.colOutPaid.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOutPaid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColOutAmount", "{0:n0}")})
        Me.colOutPaid.Visible = True
        Me.colOutPaid.Width = 120
        '
        'colRemained
        '
        Me.colRemained.Caption = "مانده"
        Me.colRemained.FieldName = "ColRemained"
        Me.colRemained.Name = "BandedGridColumn11"
        Me.colRemained.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColRemained", "{0:n0}")})
        '
        'grdAccountsInfo
        '
        Me.grdAccountsInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountsInfo.DataMember = "CustomObjectAccountsInfo"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.First.Hint = "اولین ردیف"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Last.Hint = "آخرین ردیف"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Next.Hint = "ردیف بعدی"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.NextPage.Hint = "ده ردیف جلو"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Prev.Hint = "ردیف قبلی"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.PrevPage.Hint = "ده ردیف یقب"
        Me.grdAccountsInfo.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdAccountsInfo.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdAccountsInfo.Location = New System.Drawing.Point(17, 39)
        Me.grdAccountsInfo.MainView = Me.GridViewAccountsInfo
        Me.grdAccountsInfo.Name = "grdAccountsInfo"
        Me.grdAccountsInfo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemImageComboBoxAccount})
        Me.grdAccountsInfo.Size = New System.Drawing.Size(811, 570)
        Me.grdAccountsInfo.TabIndex = 6
        Me.grdAccountsInfo.UseEmbeddedNavigator = True
        Me.grdAccountsInfo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAccountsInfo})
        '
        'GridViewAccountsInfo
        '
        Me.GridViewAccountsInfo.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewAccountsInfo.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewAccountsInfo.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewAccountsInfo.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewAccountsInfo.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewAccountsInfo.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewAccountsInfo.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridViewAccountsInfo.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountsInfo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcolDate, Me.grdcolInc, Me.grdcolDec, Me.grdcolComment, Me.grdcolTitle, Me.grdcolAccount, Me.grdcolMandeh, Me.grdcolKind, Me.grdcolPayer})
        Me.GridViewAccountsInfo.GridControl = Me.grdAccountsInfo
        Me.GridViewAccountsInfo.Name = "GridViewAccountsInfo"
        Me.GridViewAccountsInfo.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.GridViewAccountsInfo.OptionsFind.ShowCloseButton = False
        Me.GridViewAccountsInfo.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewAccountsInfo.OptionsPrint.PrintFilterInfo = True
        Me.GridViewAccountsInfo.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewAccountsInfo.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAccountsInfo.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAccountsInfo.OptionsView.RowAutoHeight = True
        Me.GridViewAccountsInfo.OptionsView.ShowFooter = True
        Me.GridViewAccountsInfo.OptionsView.ShowGroupPanel = False
        Me.GridViewAccountsInfo.ViewCaption = "نمایش داده شده از اندرویدی"
        '
        'grdcolDate
        '
        Me.grdcolDate.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDate.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDate.Caption = "تاریخ"
        Me.grdcolDate.FieldName = "ColDate"
        Me.grdcolDate.MaxWidth = 84
        Me.grdcolDate.MinWidth = 84
        Me.grdcolDate.Name = "grdcolDate"
        Me.grdcolDate.OptionsColumn.AllowEdit = False
        Me.grdcolDate.OptionsColumn.AllowFocus = False
        Me.grdcolDate.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDate.OptionsColumn.ReadOnly = True
        Me.grdcolDate.Width = 84
        '
        'grdcolInc
        '
        Me.grdcolInc.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolInc.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolInc.Caption = "واریزی"
        Me.grdcolInc.DisplayFormat.FormatString = "n0"
        Me.grdcolInc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolInc.FieldName = "ColInAmount"
        Me.grdcolInc.MaxWidth = 140
        Me.grdcolInc.MinWidth = 118
        Me.grdcolInc.Name = "ColInAmount"
        Me.grdcolInc.OptionsColumn.AllowEdit = False
        Me.grdcolInc.OptionsColumn.AllowFocus = False
        Me.grdcolInc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolInc.OptionsColumn.ReadOnly = True
        Me.grdcolInc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColInAmount", "{0:n0}")})
        Me.grdcolInc.Visible = True
        Me.grdcolInc.VisibleIndex = 2
        Me.grdcolInc.Width = 134
        '
        'grdcolDec
        '
        Me.grdcolDec.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolDec.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDec.Caption = "پرداختی"
        Me.grdcolDec.DisplayFormat.FormatString = "n0"
        Me.grdcolDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolDec.FieldName = "ColOutAmount"
        Me.grdcolDec.MaxWidth = 140
        Me.grdcolDec.MinWidth = 110
        Me.grdcolDec.Name = "ColOutAmount"
        Me.grdcolDec.OptionsColumn.AllowEdit = False
        Me.grdcolDec.OptionsColumn.AllowFocus = False
        Me.grdcolDec.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDec.OptionsColumn.ReadOnly = True
        Me.grdcolDec.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColOutAmount", "{0:n0}")})
        Me.grdcolDec.Visible = True
        Me.grdcolDec.VisibleIndex = 3
        Me.grdcolDec.Width = 123
        '
        'grdcolComment
        '
        Me.grdcolComment.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolComment.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolComment.Caption = "شـــــــرح"
        Me.grdcolComment.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.grdcolComment.FieldName = "ColComment"
        Me.grdcolComment.MinWidth = 50
        Me.grdcolComment.Name = "grdColComment"
        Me.grdcolComment.OptionsColumn.AllowEdit = False
        Me.grdcolComment.OptionsColumn.AllowFocus = False
        Me.grdcolComment.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolComment.OptionsColumn.ReadOnly = True
        Me.grdcolComment.Width = 134
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'grdcolTitle
        '
        Me.grdcolTitle.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolTitle.Caption = "عنوان"
        Me.grdcolTitle.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.grdcolTitle.DisplayFormat.FormatString = "n0"
        Me.grdcolTitle.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolTitle.FieldName = "ColTitle"
        Me.grdcolTitle.MinWidth = 80
        Me.grdcolTitle.Name = "grdcolTitle"
        Me.grdcolTitle.OptionsColumn.AllowEdit = False
        Me.grdcolTitle.OptionsColumn.AllowFocus = False
        Me.grdcolTitle.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolTitle.OptionsColumn.ReadOnly = True
        Me.grdcolTitle.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColTitle", "{0:n0}")})
        Me.grdcolTitle.Visible = True
        Me.grdcolTitle.VisibleIndex = 1
        Me.grdcolTitle.Width = 89
        '
        'grdcolAccount
        '
        Me.grdcolAccount.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolAccount.Caption = "حساب"
        Me.grdcolAccount.ColumnEdit = Me.RepositoryItemImageComboBoxAccount
        Me.grdcolAccount.FieldName = "ColAccount"
        Me.grdcolAccount.Name = "grdColAccount"
        Me.grdcolAccount.OptionsColumn.AllowEdit = False
        Me.grdcolAccount.OptionsColumn.AllowFocus = False
        Me.grdcolAccount.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolAccount.OptionsColumn.ReadOnly = True
        Me.grdcolAccount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "ColAccount", "")})
        Me.grdcolAccount.Visible = True
        Me.grdcolAccount.VisibleIndex = 0
        Me.grdcolAccount.Width = 69
        '
        'RepositoryItemImageComboBoxAccount
        '
        Me.RepositoryItemImageComboBoxAccount.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccount.Name = "RepositoryItemImageComboBoxAccount"
        '
        'grdcolMandeh
        '
        Me.grdcolMandeh.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolMandeh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolMandeh.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolMandeh.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolMandeh.Caption = "مانده"
        Me.grdcolMandeh.DisplayFormat.FormatString = "n0"
        Me.grdcolMandeh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolMandeh.FieldName = "ColRemained"
        Me.grdcolMandeh.MaxWidth = 140
        Me.grdcolMandeh.MinWidth = 100
        Me.grdcolMandeh.Name = "ColRemained"
        Me.grdcolMandeh.OptionsColumn.AllowEdit = False
        Me.grdcolMandeh.OptionsColumn.AllowFocus = False
        Me.grdcolMandeh.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolMandeh.OptionsColumn.ReadOnly = True
        Me.grdcolMandeh.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ColRemained", "{0:n0}")})
        Me.grdcolMandeh.Visible = True
        Me.grdcolMandeh.VisibleIndex = 4
        Me.grdcolMandeh.Width = 110
        '
        'grdcolKind
        '
        Me.grdcolKind.FieldName = "ColKind"
        Me.grdcolKind.Name = "grdColKind"
        '
        'grdcolPayer
        '
        Me.grdcolPayer.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolPayer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolPayer.Caption = "طرف حساب"
        Me.grdcolPayer.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.grdcolPayer.FieldName = "ColPayer"
        Me.grdcolPayer.Name = "grdcolPayer"
        Me.grdcolPayer.OptionsColumn.AllowEdit = False
        Me.grdcolPayer.OptionsColumn.AllowFocus = False
        Me.grdcolPayer.OptionsColumn.ReadOnly = True
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(845, 626)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.lcgSummary
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(839, 620)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgSummary, Me.lcgAccountsInfo, Me.LayoutControlGroup2})
        '
        'lcgSummary
        '
        Me.lcgSummary.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgMotalebat, Me.lcgAmalkard, Me.EmptySpaceItem3, Me.lcgBefore, Me.EmptySpaceItem1})
        Me.lcgSummary.Location = New System.Drawing.Point(0, 0)
        Me.lcgSummary.Name = "lcgSummary"
        Me.lcgSummary.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgSummary.Size = New System.Drawing.Size(815, 574)
        Me.lcgSummary.Text = "خلاصه"
        '
        'lcgMotalebat
        '
        Me.lcgMotalebat.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem51, Me.LayoutControlItem6, Me.LayoutControlItem28})
        Me.lcgMotalebat.Location = New System.Drawing.Point(353, 357)
        Me.lcgMotalebat.Name = "lcgMotalebat"
        Me.lcgMotalebat.Size = New System.Drawing.Size(462, 117)
        Me.lcgMotalebat.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.lcgMotalebat.Text = "مطالبات"
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem51.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem51.Control = Me.txtDiscountsRegged
        Me.LayoutControlItem51.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem51.Text = "اسناد ثبت شده طلبکاری"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(236, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.txtSummaryRec
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem6.Text = "جمع دریافت نشده"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(236, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem28.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem28.Control = Me.txtSummaryRemained
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem28.Text = "جمع طلب"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(236, 13)
        '
        'lcgAmalkard
        '
        Me.lcgAmalkard.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem50, Me.LayoutControlItem46, Me.lciAllInAmount, Me.lciExtraPaid, Me.lciObligationsRemained, Me.lcgCheques, Me.LayoutControlItem8})
        Me.lcgAmalkard.Location = New System.Drawing.Point(353, 114)
        Me.lcgAmalkard.Name = "lcgAmalkard"
        Me.lcgAmalkard.Size = New System.Drawing.Size(462, 243)
        Me.lcgAmalkard.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 5)
        Me.lcgAmalkard.Text = "عملکرد در بازه انتخابی"
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem50.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem50.Control = Me.txtStockRemained
        Me.LayoutControlItem50.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem50.Text = "جنس دست کرده در بازه"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(236, 13)
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem46.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem46.Control = Me.txtAllOutAmount
        Me.LayoutControlItem46.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem46.Text = "جمع پرداختی"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciAllInAmount
        '
        Me.lciAllInAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAllInAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAllInAmount.Control = Me.txtAllInAmount
        Me.lciAllInAmount.Location = New System.Drawing.Point(0, 0)
        Me.lciAllInAmount.Name = "lciAllInAmount"
        Me.lciAllInAmount.Size = New System.Drawing.Size(438, 24)
        Me.lciAllInAmount.Text = "جمع دریافتی"
        Me.lciAllInAmount.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciExtraPaid
        '
        Me.lciExtraPaid.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciExtraPaid.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciExtraPaid.Control = Me.txtExtraPaid
        Me.lciExtraPaid.Location = New System.Drawing.Point(0, 150)
        Me.lciExtraPaid.Name = "lciExtraPaid"
        Me.lciExtraPaid.Size = New System.Drawing.Size(438, 24)
        Me.lciExtraPaid.Text = "اسناد دیون مشکوک الوصول ثبت شده"
        Me.lciExtraPaid.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciObligationsRemained
        '
        Me.lciObligationsRemained.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciObligationsRemained.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciObligationsRemained.Control = Me.txtObligationsRemained
        Me.lciObligationsRemained.Location = New System.Drawing.Point(0, 174)
        Me.lciObligationsRemained.Name = "lciObligationsRemained"
        Me.lciObligationsRemained.Size = New System.Drawing.Size(438, 24)
        Me.lciObligationsRemained.Text = "تعهدات ثبت شده(ضمانتنامه یا رضایتنامه)"
        Me.lciObligationsRemained.TextSize = New System.Drawing.Size(236, 13)
        '
        'lcgCheques
        '
        Me.lcgCheques.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciRecCheques, Me.lciIssuedCheques})
        Me.lcgCheques.Location = New System.Drawing.Point(0, 72)
        Me.lcgCheques.Name = "lcgCheques"
        Me.lcgCheques.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgCheques.Size = New System.Drawing.Size(438, 54)
        Me.lcgCheques.TextVisible = False
        Me.lcgCheques.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecCheques
        '
        Me.lciRecCheques.Control = Me.txtRecCheques
        Me.lciRecCheques.Location = New System.Drawing.Point(0, 0)
        Me.lciRecCheques.Name = "lciRecCheques"
        Me.lciRecCheques.Size = New System.Drawing.Size(432, 24)
        Me.lciRecCheques.Text = "واریز داده شده (تجمعی)"
        Me.lciRecCheques.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciIssuedCheques
        '
        Me.lciIssuedCheques.Control = Me.txtIssuedCheques
        Me.lciIssuedCheques.Location = New System.Drawing.Point(0, 24)
        Me.lciIssuedCheques.Name = "lciIssuedCheques"
        Me.lciIssuedCheques.Size = New System.Drawing.Size(432, 24)
        Me.lciIssuedCheques.Text = "پرداخت شده (تجمعی)"
        Me.lciIssuedCheques.TextSize = New System.Drawing.Size(236, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.txtUnknownPayments
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem8.Text = "پرداخت های ثبت نشده"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(236, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(353, 474)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(462, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(462, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(462, 100)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgBefore
        '
        Me.lcgBefore.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem49, Me.lciObligationsBefore, Me.lciExtraPaidBefore})
        Me.lcgBefore.Location = New System.Drawing.Point(353, 0)
        Me.lcgBefore.Name = "lcgBefore"
        Me.lcgBefore.Size = New System.Drawing.Size(462, 114)
        Me.lcgBefore.Text = "قبل از شروع بازه انتخابی"
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem49.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem49.Control = Me.txtStockBefore
        Me.LayoutControlItem49.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem49.Text = "موجودی کالا"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciObligationsBefore
        '
        Me.lciObligationsBefore.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciObligationsBefore.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciObligationsBefore.Control = Me.txtObligationsBefore
        Me.lciObligationsBefore.Location = New System.Drawing.Point(0, 24)
        Me.lciObligationsBefore.Name = "lciObligationsBefore"
        Me.lciObligationsBefore.Size = New System.Drawing.Size(438, 24)
        Me.lciObligationsBefore.Text = "تعهدات"
        Me.lciObligationsBefore.TextSize = New System.Drawing.Size(236, 13)
        '
        'lciExtraPaidBefore
        '
        Me.lciExtraPaidBefore.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciExtraPaidBefore.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciExtraPaidBefore.Control = Me.txtExtraPaidBefore
        Me.lciExtraPaidBefore.Location = New System.Drawing.Point(0, 48)
        Me.lciExtraPaidBefore.Name = "lciExtraPaidBefore"
        Me.lciExtraPaidBefore.Size = New System.Drawing.Size(438, 24)
        Me.lciExtraPaidBefore.Text = "اسناد دیون مشکوک الوصول"
        Me.lciExtraPaidBefore.TextSize = New System.Drawing.Size(236, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(353, 574)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgAccountsInfo
        '
        Me.lcgAccountsInfo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem52})
        Me.lcgAccountsInfo.Location = New System.Drawing.Point(0, 0)
        Me.lcgAccountsInfo.Name = "lcgAccountsInfo"
        Me.lcgAccountsInfo.Size = New System.Drawing.Size(815, 574)
        Me.lcgAccountsInfo.Text = "تفکیک حساب ها"
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.grdAccountsInfo
        Me.LayoutControlItem52.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(815, 574)
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem52.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(815, 574)
        Me.LayoutControlGroup2.Text = "تجمیع تمامی طلب ها و بدهی ها"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(815, 574)
        Me.LayoutControlItem1.Text = "تجمیع تمامی طلب ها و بدهی ها"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LayoutControl2)
        Me.SplitContainerControl1.Panel1.Text = "نمایش"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl1.Panel2.Text = "نتایج"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1170, 626)
        Me.SplitContainerControl1.SplitterPosition = 320
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "test.xlsx"
        Me.SaveFileDialog1.Filter = "Excel فایل (*.*xls)|*.xlsx|All files (*.*)|*.*"
        '
        'rptTarazMali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1170, 626)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.Name = "rptTarazMali"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintTypeInTitles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithDisabledAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithAccountsInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithAdditionalInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupDuesBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciWithAccountsInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgWithDisabledAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciWithDisabledAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtIssuedCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnknownPayments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummaryRec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObligationsRemained.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllInAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllOutAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummaryRemained.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscountsRegged.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockRemained.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockBefore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObligationsBefore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraPaidBefore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAccountsInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAccountsInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgMotalebat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAmalkard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAllInAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExtraPaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciObligationsRemained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgBefore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciObligationsBefore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExtraPaidBefore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgAccountsInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
