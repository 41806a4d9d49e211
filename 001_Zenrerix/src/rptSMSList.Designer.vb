Partial Class rptSMSList
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSMSList))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnExportToExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbUnits = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtLessThanDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.chkLessThanDuesAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.txtMoreThanDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.chkMoreThanDuesAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.spnMoreThanOtherDues = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreThanOtherDues = New DevExpress.XtraEditors.CheckEdit()
        Me.spnMoreThanOmraniDues = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreThanOmraniDues = New DevExpress.XtraEditors.CheckEdit()
        Me.spnMoreThanJariDues = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreThanMonthlyCharge = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.chkUntilDate = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerFromDate = New PersianDatePicker.PersianDatePicker()
        Me.chkFromDate = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.MultiDuesKindSelector1 = New MultiDuesKindSelector()
        Me.btnGetURL1st = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPatternCode = New DevExpress.XtraEditors.TextEdit()
        Me.slueMessageTemplates = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMTId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMessageTypeTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMTTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMTMessageText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupSelector1 = New GroupSelector()
        Me.chkOnlyWithDebit = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbSendMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.chkDistinct = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlSMSList = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.grdviewSMSList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSMSBody = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAllDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTextForPattern = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.cmbNameOf = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreateSMSList = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCharCount = New DevExpress.XtraEditors.LabelControl()
        Me.memoSMSTemplate = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.lcgDuesSelection = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciDuesType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEndDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanMonthlyCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanOmraniDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanOtherDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanDuesAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciLessThanDuesAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPatternCode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGetURL1st = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator3 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.lciDate1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDate2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanelOneSMS = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.btnGetURL = New DevExpress.XtraEditors.SimpleButton()
        Me.MultiPersonSelector1 = New MultiPersonSelector()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOneSMSLength = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.memoOneSMS = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSendOneSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanJariDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUntilDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatternCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueMessageTemplates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyWithDebit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSendMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDistinct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSMSList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewSMSList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoSMSTemplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgDuesSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanOmraniDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanOtherDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanDuesAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLessThanDuesAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPatternCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGetURL1st, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanelOneSMS.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.memoOneSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExportToExcel
        '
        Me.btnExportToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportToExcel.Enabled = False
        Me.btnExportToExcel.Image = CType(resources.GetObject("btnExportToExcel.Image"), System.Drawing.Image)
        Me.btnExportToExcel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportToExcel.Location = New System.Drawing.Point(240, 502)
        Me.btnExportToExcel.Name = "btnExportToExcel"
        Me.btnExportToExcel.Size = New System.Drawing.Size(40, 38)
        Me.btnExportToExcel.StyleController = Me.LayoutControl1
        Me.btnExportToExcel.TabIndex = 12
        Me.btnExportToExcel.ToolTip = "ارسال به اکسل"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.cmbUnits)
        Me.LayoutControl1.Controls.Add(Me.txtLessThanDuesAmount)
        Me.LayoutControl1.Controls.Add(Me.chkLessThanDuesAmount)
        Me.LayoutControl1.Controls.Add(Me.txtMoreThanDuesAmount)
        Me.LayoutControl1.Controls.Add(Me.chkMoreThanDuesAmount)
        Me.LayoutControl1.Controls.Add(Me.spnMoreThanOtherDues)
        Me.LayoutControl1.Controls.Add(Me.chkMoreThanOtherDues)
        Me.LayoutControl1.Controls.Add(Me.spnMoreThanOmraniDues)
        Me.LayoutControl1.Controls.Add(Me.chkMoreThanOmraniDues)
        Me.LayoutControl1.Controls.Add(Me.spnMoreThanJariDues)
        Me.LayoutControl1.Controls.Add(Me.chkMoreThanMonthlyCharge)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerEndDate)
        Me.LayoutControl1.Controls.Add(Me.chkUntilDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFromDate)
        Me.LayoutControl1.Controls.Add(Me.chkFromDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.MultiDuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnGetURL1st)
        Me.LayoutControl1.Controls.Add(Me.txtPatternCode)
        Me.LayoutControl1.Controls.Add(Me.slueMessageTemplates)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.chkOnlyWithDebit)
        Me.LayoutControl1.Controls.Add(Me.cmbSendMethod)
        Me.LayoutControl1.Controls.Add(Me.btnDeselectAll)
        Me.LayoutControl1.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl1.Controls.Add(Me.chkDistinct)
        Me.LayoutControl1.Controls.Add(Me.btnExportToExcel)
        Me.LayoutControl1.Controls.Add(Me.btnSend)
        Me.LayoutControl1.Controls.Add(Me.GridControlSMSList)
        Me.LayoutControl1.Controls.Add(Me.cmbNameOf)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnCreateSMSList)
        Me.LayoutControl1.Controls.Add(Me.lblCharCount)
        Me.LayoutControl1.Controls.Add(Me.memoSMSTemplate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1076, 393, 250, 350)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(965, 574)
        Me.LayoutControl1.TabIndex = 93
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cmbUnits
        '
        Me.cmbUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUnits.EditValue = 3
        Me.cmbUnits.Location = New System.Drawing.Point(643, 44)
        Me.cmbUnits.Name = "cmbUnits"
        Me.cmbUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUnits.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("واحدهای فروشی", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مشاعی", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کلیه واحدها", 3, -1)})
        Me.cmbUnits.Size = New System.Drawing.Size(241, 20)
        Me.cmbUnits.StyleController = Me.LayoutControl1
        Me.cmbUnits.TabIndex = 95
        '
        'txtLessThanDuesAmount
        '
        Me.txtLessThanDuesAmount.EditValue = "0"
        Me.txtLessThanDuesAmount.Location = New System.Drawing.Point(775, 318)
        Me.txtLessThanDuesAmount.Name = "txtLessThanDuesAmount"
        Me.txtLessThanDuesAmount.Properties.Mask.EditMask = "n0"
        Me.txtLessThanDuesAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtLessThanDuesAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLessThanDuesAmount.Size = New System.Drawing.Size(116, 20)
        Me.txtLessThanDuesAmount.StyleController = Me.LayoutControl1
        Me.txtLessThanDuesAmount.TabIndex = 95
        '
        'chkLessThanDuesAmount
        '
        Me.chkLessThanDuesAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLessThanDuesAmount.Location = New System.Drawing.Point(895, 318)
        Me.chkLessThanDuesAmount.Name = "chkLessThanDuesAmount"
        Me.chkLessThanDuesAmount.Properties.Caption = "کمتر از"
        Me.chkLessThanDuesAmount.Size = New System.Drawing.Size(53, 19)
        Me.chkLessThanDuesAmount.StyleController = Me.LayoutControl1
        Me.chkLessThanDuesAmount.TabIndex = 95
        '
        'txtMoreThanDuesAmount
        '
        Me.txtMoreThanDuesAmount.EditValue = "0"
        Me.txtMoreThanDuesAmount.Location = New System.Drawing.Point(775, 294)
        Me.txtMoreThanDuesAmount.Name = "txtMoreThanDuesAmount"
        Me.txtMoreThanDuesAmount.Properties.Mask.EditMask = "n0"
        Me.txtMoreThanDuesAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMoreThanDuesAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMoreThanDuesAmount.Size = New System.Drawing.Size(116, 20)
        Me.txtMoreThanDuesAmount.StyleController = Me.LayoutControl1
        Me.txtMoreThanDuesAmount.TabIndex = 95
        '
        'chkMoreThanDuesAmount
        '
        Me.chkMoreThanDuesAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanDuesAmount.Location = New System.Drawing.Point(895, 294)
        Me.chkMoreThanDuesAmount.Name = "chkMoreThanDuesAmount"
        Me.chkMoreThanDuesAmount.Properties.Caption = "بیشتر از"
        Me.chkMoreThanDuesAmount.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanDuesAmount.StyleController = Me.LayoutControl1
        Me.chkMoreThanDuesAmount.TabIndex = 95
        '
        'spnMoreThanOtherDues
        '
        Me.spnMoreThanOtherDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanOtherDues.Location = New System.Drawing.Point(775, 270)
        Me.spnMoreThanOtherDues.Name = "spnMoreThanOtherDues"
        Me.spnMoreThanOtherDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanOtherDues.Properties.IsFloatValue = False
        Me.spnMoreThanOtherDues.Properties.Mask.EditMask = "n0"
        Me.spnMoreThanOtherDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanOtherDues.Size = New System.Drawing.Size(116, 20)
        Me.spnMoreThanOtherDues.StyleController = Me.LayoutControl1
        Me.spnMoreThanOtherDues.TabIndex = 95
        '
        'chkMoreThanOtherDues
        '
        Me.chkMoreThanOtherDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanOtherDues.Location = New System.Drawing.Point(895, 270)
        Me.chkMoreThanOtherDues.Name = "chkMoreThanOtherDues"
        Me.chkMoreThanOtherDues.Properties.Caption = "بیشتر از"
        Me.chkMoreThanOtherDues.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanOtherDues.StyleController = Me.LayoutControl1
        Me.chkMoreThanOtherDues.TabIndex = 95
        '
        'spnMoreThanOmraniDues
        '
        Me.spnMoreThanOmraniDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanOmraniDues.Location = New System.Drawing.Point(775, 246)
        Me.spnMoreThanOmraniDues.Name = "spnMoreThanOmraniDues"
        Me.spnMoreThanOmraniDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanOmraniDues.Properties.IsFloatValue = False
        Me.spnMoreThanOmraniDues.Properties.Mask.EditMask = "n0"
        Me.spnMoreThanOmraniDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanOmraniDues.Size = New System.Drawing.Size(116, 20)
        Me.spnMoreThanOmraniDues.StyleController = Me.LayoutControl1
        Me.spnMoreThanOmraniDues.TabIndex = 95
        '
        'chkMoreThanOmraniDues
        '
        Me.chkMoreThanOmraniDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanOmraniDues.Location = New System.Drawing.Point(895, 246)
        Me.chkMoreThanOmraniDues.Name = "chkMoreThanOmraniDues"
        Me.chkMoreThanOmraniDues.Properties.Caption = "بیشتر از"
        Me.chkMoreThanOmraniDues.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanOmraniDues.StyleController = Me.LayoutControl1
        Me.chkMoreThanOmraniDues.TabIndex = 95
        '
        'spnMoreThanJariDues
        '
        Me.spnMoreThanJariDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanJariDues.Location = New System.Drawing.Point(775, 222)
        Me.spnMoreThanJariDues.Name = "spnMoreThanJariDues"
        Me.spnMoreThanJariDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanJariDues.Properties.IsFloatValue = False
        Me.spnMoreThanJariDues.Properties.Mask.EditMask = "n0"
        Me.spnMoreThanJariDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanJariDues.Size = New System.Drawing.Size(116, 20)
        Me.spnMoreThanJariDues.StyleController = Me.LayoutControl1
        Me.spnMoreThanJariDues.TabIndex = 95
        '
        'chkMoreThanMonthlyCharge
        '
        Me.chkMoreThanMonthlyCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanMonthlyCharge.Location = New System.Drawing.Point(895, 222)
        Me.chkMoreThanMonthlyCharge.Name = "chkMoreThanMonthlyCharge"
        Me.chkMoreThanMonthlyCharge.Properties.Caption = "بیشتر از"
        Me.chkMoreThanMonthlyCharge.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanMonthlyCharge.StyleController = Me.LayoutControl1
        Me.chkMoreThanMonthlyCharge.TabIndex = 95
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(775, 188)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "1-2"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerEndDate.TabIndex = 95
        '
        'chkUntilDate
        '
        Me.chkUntilDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUntilDate.Location = New System.Drawing.Point(895, 188)
        Me.chkUntilDate.Name = "chkUntilDate"
        Me.chkUntilDate.Properties.Caption = "تا تاریخ"
        Me.chkUntilDate.Size = New System.Drawing.Size(53, 19)
        Me.chkUntilDate.StyleController = Me.LayoutControl1
        Me.chkUntilDate.TabIndex = 95
        '
        'PersianDatePickerFromDate
        '
        Me.PersianDatePickerFromDate.EnterMoveNextControl = False
        Me.PersianDatePickerFromDate.LoadEmpty = False
        Me.PersianDatePickerFromDate.Location = New System.Drawing.Point(775, 154)
        Me.PersianDatePickerFromDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFromDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFromDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerFromDate.Name = "PersianDatePickerFromDate"
        Me.PersianDatePickerFromDate.ReadOnly = False
        Me.PersianDatePickerFromDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFromDate.Serial = "1-2"
        Me.PersianDatePickerFromDate.Size = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerFromDate.TabIndex = 95
        '
        'chkFromDate
        '
        Me.chkFromDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFromDate.Location = New System.Drawing.Point(895, 154)
        Me.chkFromDate.Name = "chkFromDate"
        Me.chkFromDate.Properties.Caption = "از تاریخ"
        Me.chkFromDate.Size = New System.Drawing.Size(53, 19)
        Me.chkFromDate.StyleController = Me.LayoutControl1
        Me.chkFromDate.TabIndex = 95
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(643, 444)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "1-2"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(183, 30)
        Me.PersianDatePicker2.TabIndex = 96
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(643, 410)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "1-2"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(183, 30)
        Me.PersianDatePicker1.TabIndex = 96
        '
        'MultiDuesKindSelector1
        '
        Me.MultiDuesKindSelector1.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiDuesKindSelector1.Appearance.Options.UseFont = True
        Me.MultiDuesKindSelector1.Location = New System.Drawing.Point(648, 122)
        Me.MultiDuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiDuesKindSelector1.Name = "MultiDuesKindSelector1"
        Me.MultiDuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiDuesKindSelector1.Size = New System.Drawing.Size(249, 28)
        Me.MultiDuesKindSelector1.TabIndex = 101
        '
        'btnGetURL1st
        '
        Me.btnGetURL1st.Enabled = False
        Me.btnGetURL1st.Image = CType(resources.GetObject("btnGetURL1st.Image"), System.Drawing.Image)
        Me.btnGetURL1st.Location = New System.Drawing.Point(284, 502)
        Me.btnGetURL1st.Name = "btnGetURL1st"
        Me.btnGetURL1st.Size = New System.Drawing.Size(40, 38)
        Me.btnGetURL1st.StyleController = Me.LayoutControl1
        Me.btnGetURL1st.TabIndex = 100
        Me.btnGetURL1st.ToolTip = "دریافت آدرس"
        '
        'txtPatternCode
        '
        Me.txtPatternCode.EditValue = ""
        Me.txtPatternCode.Enabled = False
        Me.txtPatternCode.Location = New System.Drawing.Point(643, 520)
        Me.txtPatternCode.Name = "txtPatternCode"
        Me.txtPatternCode.Properties.ReadOnly = True
        Me.txtPatternCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPatternCode.Size = New System.Drawing.Size(272, 20)
        Me.txtPatternCode.StyleController = Me.LayoutControl1
        Me.txtPatternCode.TabIndex = 95
        '
        'slueMessageTemplates
        '
        Me.slueMessageTemplates.Location = New System.Drawing.Point(643, 349)
        Me.slueMessageTemplates.Name = "slueMessageTemplates"
        Me.slueMessageTemplates.Properties.ActionButtonIndex = 1
        Me.slueMessageTemplates.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueMessageTemplates.Properties.DisplayMember = "MTTitle"
        Me.slueMessageTemplates.Properties.NullText = "یک الگوی پیامک را اینجا انتخاب کنید ..."
        Me.slueMessageTemplates.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.slueMessageTemplates.Properties.ValueMember = "MTId"
        Me.slueMessageTemplates.Properties.View = Me.SearchLookUpEdit1View
        Me.slueMessageTemplates.Size = New System.Drawing.Size(264, 20)
        Me.slueMessageTemplates.StyleController = Me.LayoutControl1
        Me.slueMessageTemplates.TabIndex = 99
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMTId, Me.colMessageTypeTitle, Me.colMTTitle, Me.colMTMessageText})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colMTId
        '
        Me.colMTId.Caption = "MTId"
        Me.colMTId.FieldName = "MTId"
        Me.colMTId.Name = "colMTId"
        '
        'colMessageTypeTitle
        '
        Me.colMessageTypeTitle.Caption = "نوع پیامک"
        Me.colMessageTypeTitle.FieldName = "MessageTypeTitle"
        Me.colMessageTypeTitle.Name = "colMessageTypeTitle"
        Me.colMessageTypeTitle.Visible = True
        Me.colMessageTypeTitle.VisibleIndex = 0
        '
        'colMTTitle
        '
        Me.colMTTitle.Caption = "عنوان"
        Me.colMTTitle.FieldName = "MTTitle"
        Me.colMTTitle.Name = "colMTTitle"
        Me.colMTTitle.Visible = True
        Me.colMTTitle.VisibleIndex = 1
        '
        'colMTMessageText
        '
        Me.colMTMessageText.Caption = "متن پیامک"
        Me.colMTMessageText.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colMTMessageText.FieldName = "MTMessageText"
        Me.colMTMessageText.Name = "colMTMessageText"
        Me.colMTMessageText.Visible = True
        Me.colMTMessageText.VisibleIndex = 2
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(643, 12)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(207, 28)
        Me.GroupSelector1.TabIndex = 98
        '
        'chkOnlyWithDebit
        '
        Me.chkOnlyWithDebit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnlyWithDebit.Location = New System.Drawing.Point(643, 94)
        Me.chkOnlyWithDebit.Name = "chkOnlyWithDebit"
        Me.chkOnlyWithDebit.Properties.Caption = "مشموع شوندگان بدهکار"
        Me.chkOnlyWithDebit.Size = New System.Drawing.Size(310, 19)
        Me.chkOnlyWithDebit.StyleController = Me.LayoutControl1
        Me.chkOnlyWithDebit.TabIndex = 95
        '
        'cmbSendMethod
        '
        Me.cmbSendMethod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSendMethod.EditValue = "ارسال با"
        Me.cmbSendMethod.Location = New System.Drawing.Point(456, 502)
        Me.cmbSendMethod.Name = "cmbSendMethod"
        Me.cmbSendMethod.Properties.ActionButtonIndex = 1
        Me.cmbSendMethod.Properties.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbSendMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmbSendMethod.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSendMethod.Properties.Items.AddRange(New Object() {"همه", "ارسال با", "ثبت", "ثبت و ارسال"})
        Me.cmbSendMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSendMethod.Size = New System.Drawing.Size(110, 22)
        Me.cmbSendMethod.StyleController = Me.LayoutControl1
        Me.cmbSendMethod.TabIndex = 95
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(29, 476)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(111, 22)
        Me.btnDeselectAll.StyleController = Me.LayoutControl1
        Me.btnDeselectAll.TabIndex = 97
        Me.btnDeselectAll.Text = "عدم انتخاب همه"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.Location = New System.Drawing.Point(144, 476)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(93, 22)
        Me.btnSelectAll.StyleController = Me.LayoutControl1
        Me.btnSelectAll.TabIndex = 96
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'chkDistinct
        '
        Me.chkDistinct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDistinct.Location = New System.Drawing.Point(410, 476)
        Me.chkDistinct.Name = "chkDistinct"
        Me.chkDistinct.Properties.Caption = "حذف شماره های تکراری"
        Me.chkDistinct.Size = New System.Drawing.Size(227, 19)
        Me.chkDistinct.StyleController = Me.LayoutControl1
        Me.chkDistinct.TabIndex = 95
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Enabled = False
        Me.btnSend.Image = CType(resources.GetObject("btnSend.Image"), System.Drawing.Image)
        Me.btnSend.Location = New System.Drawing.Point(328, 502)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(124, 38)
        Me.btnSend.StyleController = Me.LayoutControl1
        Me.btnSend.TabIndex = 11
        Me.btnSend.Text = "ارسال پیامک"
        '
        'GridControlSMSList
        '
        Me.GridControlSMSList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlSMSList.DataMember = "SMSList"
        Me.GridControlSMSList.DataSource = Me.DataSet1
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.GridControlSMSList.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.GridControlSMSList.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.GridControlSMSList.Location = New System.Drawing.Point(29, 12)
        Me.GridControlSMSList.MainView = Me.grdviewSMSList
        Me.GridControlSMSList.Name = "GridControlSMSList"
        Me.GridControlSMSList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBox2, Me.RepositoryItemSearchLookUpEdit1})
        Me.GridControlSMSList.Size = New System.Drawing.Size(608, 460)
        Me.GridControlSMSList.TabIndex = 14
        Me.GridControlSMSList.UseEmbeddedNavigator = True
        Me.GridControlSMSList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewSMSList})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "rpt"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn9})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"Mobile"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.Caption = "شماره همراه"
        Me.DataColumn1.ColumnName = "Mobile"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "متن پیام"
        Me.DataColumn2.ColumnName = "SMSBody"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "اعضا"
        Me.DataColumn3.ColumnName = "PersonID"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "کل بدهکاری"
        Me.DataColumn4.ColumnName = "AllDuesAmount"
        Me.DataColumn4.DataType = GetType(Double)
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "کل پرداختی"
        Me.DataColumn5.ColumnName = "AllPayAmount"
        Me.DataColumn5.DataType = GetType(Double)
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "باقیمانده"
        Me.DataColumn6.ColumnName = "RemainCharge"
        Me.DataColumn6.DataType = GetType(Double)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "شارژ وامهای ارزنده"
        Me.DataColumn9.ColumnName = "OmraniNetCharge"
        Me.DataColumn9.DataType = GetType(Double)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn7, Me.DataColumn8, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.DataTable2.TableName = "SMSList"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "Mobile"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SMSBody"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "کد عضویت"
        Me.DataColumn10.ColumnName = "Pri_PersonID"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "AllDuesAmount"
        Me.DataColumn11.DataType = GetType(Double)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "TextForPattern"
        '
        'grdviewSMSList
        '
        Me.grdviewSMSList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMobile, Me.colSMSBody, Me.colPersonID, Me.colAllDuesAmount, Me.colTextForPattern})
        Me.grdviewSMSList.GridControl = Me.GridControlSMSList
        Me.grdviewSMSList.Name = "grdviewSMSList"
        Me.grdviewSMSList.OptionsNavigation.AutoFocusNewRow = True
        Me.grdviewSMSList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewSMSList.OptionsSelection.MultiSelect = True
        Me.grdviewSMSList.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewSMSList.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewSMSList.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewSMSList.OptionsView.RowAutoHeight = True
        Me.grdviewSMSList.OptionsView.ShowAutoFilterRow = True
        Me.grdviewSMSList.OptionsView.ShowGroupPanel = False
        '
        'colMobile
        '
        Me.colMobile.AppearanceHeader.Options.UseTextOptions = True
        Me.colMobile.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMobile.Caption = "شماره همراه"
        Me.colMobile.FieldName = "Mobile"
        Me.colMobile.MinWidth = 80
        Me.colMobile.Name = "colMobile"
        Me.colMobile.OptionsColumn.AllowEdit = False
        Me.colMobile.OptionsColumn.AllowFocus = False
        Me.colMobile.OptionsColumn.ReadOnly = True
        Me.colMobile.Visible = True
        Me.colMobile.VisibleIndex = 3
        Me.colMobile.Width = 212
        '
        'colSMSBody
        '
        Me.colSMSBody.AppearanceCell.Options.UseTextOptions = True
        Me.colSMSBody.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSMSBody.AppearanceHeader.Options.UseTextOptions = True
        Me.colSMSBody.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSMSBody.Caption = "متن پیام کوتاه"
        Me.colSMSBody.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colSMSBody.FieldName = "SMSBody"
        Me.colSMSBody.Name = "colSMSBody"
        Me.colSMSBody.Visible = True
        Me.colSMSBody.VisibleIndex = 2
        Me.colSMSBody.Width = 450
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "اعضا"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colPersonID.FieldName = "Pri_PersonID"
        Me.colPersonID.MinWidth = 80
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        Me.colPersonID.Visible = True
        Me.colPersonID.VisibleIndex = 1
        Me.colPersonID.Width = 210
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "PersonID"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colAllDuesAmount
        '
        Me.colAllDuesAmount.FieldName = "AllDuesAmount"
        Me.colAllDuesAmount.Name = "colAllDuesAmount"
        '
        'colTextForPattern
        '
        Me.colTextForPattern.Caption = "متن برای نمونه"
        Me.colTextForPattern.FieldName = "TextForPattern"
        Me.colTextForPattern.Name = "colTextForPattern"
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'cmbNameOf
        '
        Me.cmbNameOf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNameOf.EditValue = "اعضا"
        Me.cmbNameOf.Location = New System.Drawing.Point(643, 68)
        Me.cmbNameOf.Name = "cmbNameOf"
        Me.cmbNameOf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNameOf.Properties.Items.AddRange(New Object() {"اعضا", "خریدار", "مستاجر", "وام گیرنده", "دیگران"})
        Me.cmbNameOf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNameOf.Size = New System.Drawing.Size(251, 20)
        Me.cmbNameOf.StyleController = Me.LayoutControl1
        Me.cmbNameOf.TabIndex = 90
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(29, 544)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(118, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "بستن"
        '
        'btnCreateSMSList
        '
        Me.btnCreateSMSList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateSMSList.Image = CType(resources.GetObject("btnCreateSMSList.Image"), System.Drawing.Image)
        Me.btnCreateSMSList.Location = New System.Drawing.Point(643, 478)
        Me.btnCreateSMSList.Name = "btnCreateSMSList"
        Me.btnCreateSMSList.Size = New System.Drawing.Size(310, 38)
        Me.btnCreateSMSList.StyleController = Me.LayoutControl1
        Me.btnCreateSMSList.TabIndex = 10
        Me.btnCreateSMSList.Text = "ایجاد لیست پیامک ها"
        '
        'lblCharCount
        '
        Me.lblCharCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCharCount.Location = New System.Drawing.Point(643, 393)
        Me.lblCharCount.Name = "lblCharCount"
        Me.lblCharCount.Size = New System.Drawing.Size(6, 13)
        Me.lblCharCount.StyleController = Me.LayoutControl1
        Me.lblCharCount.TabIndex = 88
        Me.lblCharCount.Text = "0"
        '
        'memoSMSTemplate
        '
        Me.memoSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoSMSTemplate.EditValue = ""
        Me.memoSMSTemplate.Location = New System.Drawing.Point(643, 373)
        Me.memoSMSTemplate.Name = "memoSMSTemplate"
        Me.memoSMSTemplate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.memoSMSTemplate.Size = New System.Drawing.Size(310, 16)
        Me.memoSMSTemplate.StyleController = Me.LayoutControl1
        Me.memoSMSTemplate.TabIndex = 9
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem20, Me.LayoutControlItem11, Me.LayoutControlItem16, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.SimpleSeparator1, Me.SimpleSeparator2, Me.lcgDuesSelection, Me.LayoutControlItem12, Me.LayoutControlItem15, Me.LayoutControlItem18, Me.LayoutControlItem17, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.EmptySpaceItem5, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem3, Me.LayoutControlItem8, Me.LayoutControlItem1, Me.lciPatternCode, Me.lciGetURL1st, Me.SimpleSeparator3, Me.lciDate1, Me.lciDate2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(948, 594)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.cmbNameOf
        Me.LayoutControlItem2.Location = New System.Drawing.Point(614, 56)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem2.Text = "مخاطبان:"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(54, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.chkOnlyWithDebit
        Me.LayoutControlItem20.Location = New System.Drawing.Point(614, 82)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(314, 23)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.GridControlSMSList
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(612, 464)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnSelectAll
        Me.LayoutControlItem16.Location = New System.Drawing.Point(115, 464)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(97, 26)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.memoSMSTemplate
        Me.LayoutControlItem6.Location = New System.Drawing.Point(614, 361)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(314, 20)
        Me.LayoutControlItem6.Text = "متن پیامک:"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(212, 464)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(169, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(614, 335)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(314, 2)
        '
        'SimpleSeparator2
        '
        Me.SimpleSeparator2.AllowHotTrack = False
        Me.SimpleSeparator2.Location = New System.Drawing.Point(614, 80)
        Me.SimpleSeparator2.Name = "SimpleSeparator2"
        Me.SimpleSeparator2.Size = New System.Drawing.Size(314, 2)
        '
        'lcgDuesSelection
        '
        Me.lcgDuesSelection.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDuesType, Me.LayoutControlItem7, Me.lciFromDate, Me.LayoutControlItem19, Me.lciEndDate, Me.LayoutControlItem21, Me.lciMoreThanMonthlyCharge, Me.LayoutControlItem22, Me.lciMoreThanOmraniDues, Me.LayoutControlItem23, Me.lciMoreThanOtherDues, Me.LayoutControlItem24, Me.lciMoreThanDuesAmount, Me.LayoutControlItem25, Me.lciLessThanDuesAmount})
        Me.lcgDuesSelection.Location = New System.Drawing.Point(614, 105)
        Me.lcgDuesSelection.Name = "lcgDuesSelection"
        Me.lcgDuesSelection.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgDuesSelection.Size = New System.Drawing.Size(314, 230)
        Me.lcgDuesSelection.TextVisible = False
        '
        'lciDuesType
        '
        Me.lciDuesType.Control = Me.MultiDuesKindSelector1
        Me.lciDuesType.Location = New System.Drawing.Point(0, 0)
        Me.lciDuesType.MaxSize = New System.Drawing.Size(0, 32)
        Me.lciDuesType.MinSize = New System.Drawing.Size(56, 32)
        Me.lciDuesType.Name = "lciDuesType"
        Me.lciDuesType.Size = New System.Drawing.Size(304, 32)
        Me.lciDuesType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDuesType.Text = "نوع عوارض:"
        Me.lciDuesType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciDuesType.TextSize = New System.Drawing.Size(46, 13)
        Me.lciDuesType.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkFromDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(247, 32)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(57, 34)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lciFromDate
        '
        Me.lciFromDate.Control = Me.PersianDatePickerFromDate
        Me.lciFromDate.Enabled = False
        Me.lciFromDate.Location = New System.Drawing.Point(0, 32)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(247, 34)
        Me.lciFromDate.Text = "سررسید عوارض از تاریخ:"
        Me.lciFromDate.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciFromDate.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.chkUntilDate
        Me.LayoutControlItem19.Location = New System.Drawing.Point(247, 66)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(57, 34)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'lciEndDate
        '
        Me.lciEndDate.Control = Me.PersianDatePickerEndDate
        Me.lciEndDate.Enabled = False
        Me.lciEndDate.Location = New System.Drawing.Point(0, 66)
        Me.lciEndDate.Name = "lciEndDate"
        Me.lciEndDate.Size = New System.Drawing.Size(247, 34)
        Me.lciEndDate.Text = "سررسید عوارض از تاریخ:"
        Me.lciEndDate.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciEndDate.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.chkMoreThanMonthlyCharge
        Me.LayoutControlItem21.Location = New System.Drawing.Point(247, 100)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'lciMoreThanMonthlyCharge
        '
        Me.lciMoreThanMonthlyCharge.Control = Me.spnMoreThanJariDues
        Me.lciMoreThanMonthlyCharge.Enabled = False
        Me.lciMoreThanMonthlyCharge.Location = New System.Drawing.Point(0, 100)
        Me.lciMoreThanMonthlyCharge.Name = "lciMoreThanMonthlyCharge"
        Me.lciMoreThanMonthlyCharge.Size = New System.Drawing.Size(247, 24)
        Me.lciMoreThanMonthlyCharge.Text = "عوارض بیشتر از:"
        Me.lciMoreThanMonthlyCharge.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanMonthlyCharge.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.chkMoreThanOmraniDues
        Me.LayoutControlItem22.Location = New System.Drawing.Point(247, 124)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'lciMoreThanOmraniDues
        '
        Me.lciMoreThanOmraniDues.Control = Me.spnMoreThanOmraniDues
        Me.lciMoreThanOmraniDues.Enabled = False
        Me.lciMoreThanOmraniDues.Location = New System.Drawing.Point(0, 124)
        Me.lciMoreThanOmraniDues.Name = "lciMoreThanOmraniDues"
        Me.lciMoreThanOmraniDues.Size = New System.Drawing.Size(247, 24)
        Me.lciMoreThanOmraniDues.Text = "عوارض عمرانی بیشتر از:"
        Me.lciMoreThanOmraniDues.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanOmraniDues.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.chkMoreThanOtherDues
        Me.LayoutControlItem23.Location = New System.Drawing.Point(247, 148)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'lciMoreThanOtherDues
        '
        Me.lciMoreThanOtherDues.Control = Me.spnMoreThanOtherDues
        Me.lciMoreThanOtherDues.Enabled = False
        Me.lciMoreThanOtherDues.Location = New System.Drawing.Point(0, 148)
        Me.lciMoreThanOtherDues.Name = "lciMoreThanOtherDues"
        Me.lciMoreThanOtherDues.Size = New System.Drawing.Size(247, 24)
        Me.lciMoreThanOtherDues.Text = "عوارض سایر بیشتر از:"
        Me.lciMoreThanOtherDues.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanOtherDues.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.chkMoreThanDuesAmount
        Me.LayoutControlItem24.Location = New System.Drawing.Point(247, 172)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'lciMoreThanDuesAmount
        '
        Me.lciMoreThanDuesAmount.Control = Me.txtMoreThanDuesAmount
        Me.lciMoreThanDuesAmount.Enabled = False
        Me.lciMoreThanDuesAmount.Location = New System.Drawing.Point(0, 172)
        Me.lciMoreThanDuesAmount.Name = "lciMoreThanDuesAmount"
        Me.lciMoreThanDuesAmount.Size = New System.Drawing.Size(247, 24)
        Me.lciMoreThanDuesAmount.Text = "عوارض بیشتر از:"
        Me.lciMoreThanDuesAmount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanDuesAmount.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.chkLessThanDuesAmount
        Me.LayoutControlItem25.Location = New System.Drawing.Point(247, 196)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'lciLessThanDuesAmount
        '
        Me.lciLessThanDuesAmount.Control = Me.txtLessThanDuesAmount
        Me.lciLessThanDuesAmount.Enabled = False
        Me.lciLessThanDuesAmount.Location = New System.Drawing.Point(0, 196)
        Me.lciLessThanDuesAmount.Name = "lciLessThanDuesAmount"
        Me.lciLessThanDuesAmount.Size = New System.Drawing.Size(247, 24)
        Me.lciLessThanDuesAmount.Text = "عوارض بیشتر از:"
        Me.lciLessThanDuesAmount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciLessThanDuesAmount.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnClose
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 532)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(122, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.chkDistinct
        Me.LayoutControlItem15.Location = New System.Drawing.Point(381, 464)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(231, 26)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.cmbSendMethod
        Me.LayoutControlItem18.Location = New System.Drawing.Point(427, 490)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(185, 26)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(185, 26)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(185, 42)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.Text = "به‌ روش:"
        Me.LayoutControlItem18.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem18.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(66, 13)
        Me.LayoutControlItem18.TextToControlDistance = 5
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnDeselectAll
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 464)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(115, 26)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnSend
        Me.LayoutControlItem13.Location = New System.Drawing.Point(299, 490)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(128, 42)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(128, 42)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(128, 42)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnExportToExcel
        Me.LayoutControlItem14.Location = New System.Drawing.Point(211, 490)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(122, 532)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(0, 27)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(10, 27)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(806, 42)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.lblCharCount
        Me.LayoutControlItem9.Location = New System.Drawing.Point(614, 381)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(314, 17)
        Me.LayoutControlItem9.Text = "تعداد کاراکتر:"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnCreateSMSList
        Me.LayoutControlItem10.Location = New System.Drawing.Point(614, 466)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(314, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 490)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(211, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.GroupSelector1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(614, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(314, 32)
        Me.LayoutControlItem8.Text = "گروه انتخابی:"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(98, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.slueMessageTemplates
        Me.LayoutControlItem1.Location = New System.Drawing.Point(614, 337)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem1.Text = "الگوی پیامک:"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(41, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'lciPatternCode
        '
        Me.lciPatternCode.Control = Me.txtPatternCode
        Me.lciPatternCode.Location = New System.Drawing.Point(614, 508)
        Me.lciPatternCode.Name = "lciPatternCode"
        Me.lciPatternCode.Size = New System.Drawing.Size(314, 24)
        Me.lciPatternCode.Text = "کد پترن:"
        Me.lciPatternCode.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciPatternCode.TextSize = New System.Drawing.Size(33, 13)
        Me.lciPatternCode.TextToControlDistance = 5
        '
        'lciGetURL1st
        '
        Me.lciGetURL1st.Control = Me.btnGetURL1st
        Me.lciGetURL1st.Location = New System.Drawing.Point(255, 490)
        Me.lciGetURL1st.MaxSize = New System.Drawing.Size(44, 42)
        Me.lciGetURL1st.MinSize = New System.Drawing.Size(44, 42)
        Me.lciGetURL1st.Name = "lciGetURL1st"
        Me.lciGetURL1st.Size = New System.Drawing.Size(44, 42)
        Me.lciGetURL1st.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciGetURL1st.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGetURL1st.TextVisible = False
        '
        'SimpleSeparator3
        '
        Me.SimpleSeparator3.AllowHotTrack = False
        Me.SimpleSeparator3.Location = New System.Drawing.Point(612, 0)
        Me.SimpleSeparator3.Name = "SimpleSeparator3"
        Me.SimpleSeparator3.Size = New System.Drawing.Size(2, 532)
        '
        'lciDate1
        '
        Me.lciDate1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDate1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDate1.Control = Me.PersianDatePicker1
        Me.lciDate1.Location = New System.Drawing.Point(614, 398)
        Me.lciDate1.Name = "lciDate1"
        Me.lciDate1.Size = New System.Drawing.Size(314, 34)
        Me.lciDate1.Text = "شروع:"
        Me.lciDate1.TextSize = New System.Drawing.Size(124, 13)
        Me.lciDate1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciDate2
        '
        Me.lciDate2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDate2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDate2.Control = Me.PersianDatePicker2
        Me.lciDate2.Location = New System.Drawing.Point(614, 432)
        Me.lciDate2.Name = "lciDate2"
        Me.lciDate2.Size = New System.Drawing.Size(314, 34)
        Me.lciDate2.Text = "پایان:"
        Me.lciDate2.TextSize = New System.Drawing.Size(124, 13)
        Me.lciDate2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.cmbUnits
        Me.LayoutControlItem3.Location = New System.Drawing.Point(614, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem3.Text = "نوع واحد:"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(64, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excel file|*.xls"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "System.Windows.Forms.StatusBar"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanelOneSMS)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(965, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 574)
        '
        'DockPanelOneSMS
        '
        Me.DockPanelOneSMS.Appearance.Options.UseTextOptions = True
        Me.DockPanelOneSMS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DockPanelOneSMS.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanelOneSMS.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOneSMS.ID = New System.Guid("ff1e0b8a-dbb2-4aa2-8131-6d88c234bbb1")
        Me.DockPanelOneSMS.Location = New System.Drawing.Point(0, 0)
        Me.DockPanelOneSMS.Name = "DockPanelOneSMS"
        Me.DockPanelOneSMS.Options.AllowDockBottom = False
        Me.DockPanelOneSMS.Options.AllowDockFill = False
        Me.DockPanelOneSMS.Options.AllowDockLeft = False
        Me.DockPanelOneSMS.Options.AllowDockTop = False
        Me.DockPanelOneSMS.Options.AllowFloating = False
        Me.DockPanelOneSMS.Options.FloatOnDblClick = False
        Me.DockPanelOneSMS.Options.ShowAutoHideButton = False
        Me.DockPanelOneSMS.Options.ShowCloseButton = False
        Me.DockPanelOneSMS.Options.ShowMaximizeButton = False
        Me.DockPanelOneSMS.OriginalSize = New System.Drawing.Size(318, 200)
        Me.DockPanelOneSMS.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOneSMS.SavedIndex = 0
        Me.DockPanelOneSMS.Size = New System.Drawing.Size(318, 574)
        Me.DockPanelOneSMS.Text = "پیامک اپراتوری"
        Me.DockPanelOneSMS.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.btnGetURL)
        Me.DockPanel1_Container.Controls.Add(Me.MultiPersonSelector1)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl8)
        Me.DockPanel1_Container.Controls.Add(Me.lblOneSMSLength)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl7)
        Me.DockPanel1_Container.Controls.Add(Me.memoOneSMS)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel1_Container.Controls.Add(Me.btnSendOneSMS)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(309, 547)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'btnGetURL
        '
        Me.btnGetURL.Enabled = False
        Me.btnGetURL.Image = CType(resources.GetObject("btnGetURL.Image"), System.Drawing.Image)
        Me.btnGetURL.Location = New System.Drawing.Point(3, 331)
        Me.btnGetURL.Name = "btnGetURL"
        Me.btnGetURL.Size = New System.Drawing.Size(36, 36)
        Me.btnGetURL.StyleController = Me.LayoutControl1
        Me.btnGetURL.TabIndex = 95
        Me.btnGetURL.Text = "دریافت آدرس"
        Me.btnGetURL.ToolTip = "دریافت آدرس"
        '
        'MultiPersonSelector1
        '
        Me.MultiPersonSelector1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MultiPersonSelector1.Location = New System.Drawing.Point(3, 24)
        Me.MultiPersonSelector1.MaximumSize = New System.Drawing.Size(600, 28)
        Me.MultiPersonSelector1.MinimumSize = New System.Drawing.Size(150, 28)
        Me.MultiPersonSelector1.Name = "MultiPersonSelector1"
        Me.MultiPersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiPersonSelector1.Size = New System.Drawing.Size(302, 28)
        Me.MultiPersonSelector1.TabIndex = 98
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Location = New System.Drawing.Point(285, 62)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl8.TabIndex = 97
        Me.LabelControl8.Text = "اعضا:"
        '
        'lblOneSMSLength
        '
        Me.lblOneSMSLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOneSMSLength.Location = New System.Drawing.Point(202, 304)
        Me.lblOneSMSLength.Name = "lblOneSMSLength"
        Me.lblOneSMSLength.Size = New System.Drawing.Size(6, 13)
        Me.lblOneSMSLength.TabIndex = 95
        Me.lblOneSMSLength.Text = "0"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(258, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl7.TabIndex = 93
        Me.LabelControl7.Text = "ارسال پیام"
        '
        'memoOneSMS
        '
        Me.memoOneSMS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoOneSMS.EditValue = ""
        Me.memoOneSMS.Location = New System.Drawing.Point(3, 89)
        Me.memoOneSMS.Name = "memoOneSMS"
        Me.memoOneSMS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.memoOneSMS.Size = New System.Drawing.Size(302, 209)
        Me.memoOneSMS.TabIndex = 92
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(232, 304)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl5.TabIndex = 94
        Me.LabelControl5.Text = "تعداد کاراکتر:"
        '
        'btnSendOneSMS
        '
        Me.btnSendOneSMS.Image = CType(resources.GetObject("btnSendOneSMS.Image"), System.Drawing.Image)
        Me.btnSendOneSMS.Location = New System.Drawing.Point(43, 331)
        Me.btnSendOneSMS.Name = "btnSendOneSMS"
        Me.btnSendOneSMS.Size = New System.Drawing.Size(97, 36)
        Me.btnSendOneSMS.TabIndex = 92
        Me.btnSendOneSMS.Text = "ارسال پیامک"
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
        'rptSMSList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(984, 574)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(770, 400)
        Me.Name = "rptSMSList"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "رویدادهای اعتراض"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanJariDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUntilDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPatternCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueMessageTemplates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyWithDebit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSendMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDistinct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSMSList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewSMSList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoSMSTemplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgDuesSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanOmraniDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanOtherDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanDuesAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLessThanDuesAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPatternCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGetURL1st, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanelOneSMS.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.memoOneSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
