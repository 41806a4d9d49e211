<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptBedehiVahedha
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBedehiVahedha))
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.chkWithOwnerTenantIfHasCredit = New DevExpress.XtraEditors.CheckEdit()
        Me.spnMoreThanOtherDues = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreThanOtherDues = New DevExpress.XtraEditors.CheckEdit()
        Me.MultiDuesKindSelector1 = New Zenrerix.MultiDuesKindSelector()
        Me.PersianDatePickerFromDate = New PersianDatePicker.PersianDatePicker()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.chkLessThanDuesAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.txtLessThanDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtMoreThanDuesAmount = New DevExpress.XtraEditors.TextEdit()
        Me.spnMoreThanOmraniDues = New DevExpress.XtraEditors.SpinEdit()
        Me.spnMoreThanJariDues = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreThanDuesAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMoreThanOmraniDues = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMoreThanMonthlyCharge = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowDetails = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOnlyResidents = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowPoneNumber = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbUnits = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnCreateReport = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewResult = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colOwnerTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colDebitAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebitList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colToPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebitAmountCurrentMonth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJariDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOmraniDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOtherDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgConditions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanMonthlyCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanOmraniDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanDuesAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciLessThanDuesAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoreThanOtherDues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEndDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroups = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWithOwnerTenantIfHasCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnMoreThanJariDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreThanMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyResidents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowPoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanOmraniDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanDuesAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLessThanDuesAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoreThanOtherDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl2.Controls.Add(Me.chkWithOwnerTenantIfHasCredit)
        Me.LayoutControl2.Controls.Add(Me.spnMoreThanOtherDues)
        Me.LayoutControl2.Controls.Add(Me.chkMoreThanOtherDues)
        Me.LayoutControl2.Controls.Add(Me.MultiDuesKindSelector1)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerFromDate)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.chkLessThanDuesAmount)
        Me.LayoutControl2.Controls.Add(Me.txtLessThanDuesAmount)
        Me.LayoutControl2.Controls.Add(Me.txtMoreThanDuesAmount)
        Me.LayoutControl2.Controls.Add(Me.spnMoreThanOmraniDues)
        Me.LayoutControl2.Controls.Add(Me.spnMoreThanJariDues)
        Me.LayoutControl2.Controls.Add(Me.chkMoreThanDuesAmount)
        Me.LayoutControl2.Controls.Add(Me.chkMoreThanOmraniDues)
        Me.LayoutControl2.Controls.Add(Me.chkMoreThanMonthlyCharge)
        Me.LayoutControl2.Controls.Add(Me.chkShowDetails)
        Me.LayoutControl2.Controls.Add(Me.chkOnlyResidents)
        Me.LayoutControl2.Controls.Add(Me.chkShowPoneNumber)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerEndDate)
        Me.LayoutControl2.Controls.Add(Me.cmbUnits)
        Me.LayoutControl2.Controls.Add(Me.btnCreateReport)
        Me.LayoutControl2.Controls.Add(Me.grdResult)
        Me.LayoutControl2.Controls.Add(Me.btnClose)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(202, 247, 450, 400)
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1003, 569)
        Me.LayoutControl2.TabIndex = 39
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(695, 465)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(296, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl2
        Me.DropDownButtonPrint.TabIndex = 70
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ لیست"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1003, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 569)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1003, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 569)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1003, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 569)
        '
        'chkWithOwnerTenantIfHasCredit
        '
        Me.chkWithOwnerTenantIfHasCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkWithOwnerTenantIfHasCredit.Location = New System.Drawing.Point(695, 377)
        Me.chkWithOwnerTenantIfHasCredit.Name = "chkWithOwnerTenantIfHasCredit"
        Me.chkWithOwnerTenantIfHasCredit.Properties.Caption = "آدرس مستاجر همراه مالک با بدهی باشد"
        Me.chkWithOwnerTenantIfHasCredit.Size = New System.Drawing.Size(296, 19)
        Me.chkWithOwnerTenantIfHasCredit.StyleController = Me.LayoutControl2
        Me.chkWithOwnerTenantIfHasCredit.TabIndex = 42
        '
        'spnMoreThanOtherDues
        '
        Me.spnMoreThanOtherDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanOtherDues.Location = New System.Drawing.Point(823, 258)
        Me.spnMoreThanOtherDues.Name = "spnMoreThanOtherDues"
        Me.spnMoreThanOtherDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanOtherDues.Properties.IsFloatValue = False
        Me.spnMoreThanOtherDues.Properties.Mask.EditMask = "N00"
        Me.spnMoreThanOtherDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanOtherDues.Size = New System.Drawing.Size(110, 20)
        Me.spnMoreThanOtherDues.StyleController = Me.LayoutControl2
        Me.spnMoreThanOtherDues.TabIndex = 64
        '
        'chkMoreThanOtherDues
        '
        Me.chkMoreThanOtherDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanOtherDues.Location = New System.Drawing.Point(937, 258)
        Me.chkMoreThanOtherDues.Name = "chkMoreThanOtherDues"
        Me.chkMoreThanOtherDues.Properties.Caption = "بیش از"
        Me.chkMoreThanOtherDues.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanOtherDues.StyleController = Me.LayoutControl2
        Me.chkMoreThanOtherDues.TabIndex = 61
        '
        'MultiDuesKindSelector1
        '
        Me.MultiDuesKindSelector1.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiDuesKindSelector1.Appearance.Options.UseFont = True
        Me.MultiDuesKindSelector1.Location = New System.Drawing.Point(695, 68)
        Me.MultiDuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiDuesKindSelector1.Name = "MultiDuesKindSelector1"
        Me.MultiDuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiDuesKindSelector1.Size = New System.Drawing.Size(219, 28)
        Me.MultiDuesKindSelector1.TabIndex = 69
        '
        'PersianDatePickerFromDate
        '
        Me.PersianDatePickerFromDate.EnterMoveNextControl = False
        Me.PersianDatePickerFromDate.LoadEmpty = False
        Me.PersianDatePickerFromDate.Location = New System.Drawing.Point(708, 130)
        Me.PersianDatePickerFromDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFromDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFromDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerFromDate.Name = "PersianDatePickerFromDate"
        Me.PersianDatePickerFromDate.ReadOnly = False
        Me.PersianDatePickerFromDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFromDate.Serial = "0"
        Me.PersianDatePickerFromDate.Size = New System.Drawing.Size(239, 30)
        Me.PersianDatePickerFromDate.TabIndex = 68
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(695, 12)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(219, 28)
        Me.GroupSelector1.TabIndex = 66
        '
        'chkLessThanDuesAmount
        '
        Me.chkLessThanDuesAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLessThanDuesAmount.Location = New System.Drawing.Point(937, 306)
        Me.chkLessThanDuesAmount.Name = "chkLessThanDuesAmount"
        Me.chkLessThanDuesAmount.Properties.Caption = "کمتر از"
        Me.chkLessThanDuesAmount.Size = New System.Drawing.Size(53, 19)
        Me.chkLessThanDuesAmount.StyleController = Me.LayoutControl2
        Me.chkLessThanDuesAmount.TabIndex = 62
        '
        'txtLessThanDuesAmount
        '
        Me.txtLessThanDuesAmount.EditValue = "0"
        Me.txtLessThanDuesAmount.Location = New System.Drawing.Point(823, 306)
        Me.txtLessThanDuesAmount.Name = "txtLessThanDuesAmount"
        Me.txtLessThanDuesAmount.Properties.Mask.EditMask = "N00"
        Me.txtLessThanDuesAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtLessThanDuesAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLessThanDuesAmount.Size = New System.Drawing.Size(110, 20)
        Me.txtLessThanDuesAmount.StyleController = Me.LayoutControl2
        Me.txtLessThanDuesAmount.TabIndex = 65
        '
        'txtMoreThanDuesAmount
        '
        Me.txtMoreThanDuesAmount.EditValue = "0"
        Me.txtMoreThanDuesAmount.Location = New System.Drawing.Point(823, 282)
        Me.txtMoreThanDuesAmount.Name = "txtMoreThanDuesAmount"
        Me.txtMoreThanDuesAmount.Properties.Mask.EditMask = "N00"
        Me.txtMoreThanDuesAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMoreThanDuesAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMoreThanDuesAmount.Size = New System.Drawing.Size(110, 20)
        Me.txtMoreThanDuesAmount.StyleController = Me.LayoutControl2
        Me.txtMoreThanDuesAmount.TabIndex = 64
        '
        'spnMoreThanOmraniDues
        '
        Me.spnMoreThanOmraniDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanOmraniDues.Location = New System.Drawing.Point(823, 234)
        Me.spnMoreThanOmraniDues.Name = "spnMoreThanOmraniDues"
        Me.spnMoreThanOmraniDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanOmraniDues.Properties.IsFloatValue = False
        Me.spnMoreThanOmraniDues.Properties.Mask.EditMask = "N00"
        Me.spnMoreThanOmraniDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanOmraniDues.Size = New System.Drawing.Size(110, 20)
        Me.spnMoreThanOmraniDues.StyleController = Me.LayoutControl2
        Me.spnMoreThanOmraniDues.TabIndex = 63
        '
        'spnMoreThanJariDues
        '
        Me.spnMoreThanJariDues.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMoreThanJariDues.Location = New System.Drawing.Point(823, 210)
        Me.spnMoreThanJariDues.Name = "spnMoreThanJariDues"
        Me.spnMoreThanJariDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnMoreThanJariDues.Properties.IsFloatValue = False
        Me.spnMoreThanJariDues.Properties.Mask.EditMask = "N00"
        Me.spnMoreThanJariDues.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreThanJariDues.Size = New System.Drawing.Size(110, 20)
        Me.spnMoreThanJariDues.StyleController = Me.LayoutControl2
        Me.spnMoreThanJariDues.TabIndex = 62
        '
        'chkMoreThanDuesAmount
        '
        Me.chkMoreThanDuesAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanDuesAmount.Location = New System.Drawing.Point(937, 282)
        Me.chkMoreThanDuesAmount.Name = "chkMoreThanDuesAmount"
        Me.chkMoreThanDuesAmount.Properties.Caption = "بیش از"
        Me.chkMoreThanDuesAmount.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanDuesAmount.StyleController = Me.LayoutControl2
        Me.chkMoreThanDuesAmount.TabIndex = 61
        '
        'chkMoreThanOmraniDues
        '
        Me.chkMoreThanOmraniDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanOmraniDues.Location = New System.Drawing.Point(937, 234)
        Me.chkMoreThanOmraniDues.Name = "chkMoreThanOmraniDues"
        Me.chkMoreThanOmraniDues.Properties.Caption = "بیش از"
        Me.chkMoreThanOmraniDues.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanOmraniDues.StyleController = Me.LayoutControl2
        Me.chkMoreThanOmraniDues.TabIndex = 60
        '
        'chkMoreThanMonthlyCharge
        '
        Me.chkMoreThanMonthlyCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMoreThanMonthlyCharge.Location = New System.Drawing.Point(937, 210)
        Me.chkMoreThanMonthlyCharge.Name = "chkMoreThanMonthlyCharge"
        Me.chkMoreThanMonthlyCharge.Properties.Caption = "بیش از"
        Me.chkMoreThanMonthlyCharge.Size = New System.Drawing.Size(53, 19)
        Me.chkMoreThanMonthlyCharge.StyleController = Me.LayoutControl2
        Me.chkMoreThanMonthlyCharge.TabIndex = 59
        '
        'chkShowDetails
        '
        Me.chkShowDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowDetails.EditValue = True
        Me.chkShowDetails.Location = New System.Drawing.Point(695, 442)
        Me.chkShowDetails.Name = "chkShowDetails"
        Me.chkShowDetails.Properties.Caption = "نمایش ریز بدهی های تشکیل دهنده بدهی"
        Me.chkShowDetails.Size = New System.Drawing.Size(296, 19)
        Me.chkShowDetails.StyleController = Me.LayoutControl2
        Me.chkShowDetails.TabIndex = 41
        '
        'chkOnlyResidents
        '
        Me.chkOnlyResidents.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnlyResidents.Location = New System.Drawing.Point(695, 331)
        Me.chkOnlyResidents.Name = "chkOnlyResidents"
        Me.chkOnlyResidents.Properties.Caption = "فقط مشخصات ساکنین واحد نمایش داده شود"
        Me.chkOnlyResidents.Size = New System.Drawing.Size(296, 19)
        Me.chkOnlyResidents.StyleController = Me.LayoutControl2
        Me.chkOnlyResidents.TabIndex = 40
        '
        'chkShowPoneNumber
        '
        Me.chkShowPoneNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowPoneNumber.Location = New System.Drawing.Point(695, 354)
        Me.chkShowPoneNumber.Name = "chkShowPoneNumber"
        Me.chkShowPoneNumber.Properties.Caption = "نمایش بدهی بر اساس مالک"
        Me.chkShowPoneNumber.Size = New System.Drawing.Size(296, 19)
        Me.chkShowPoneNumber.StyleController = Me.LayoutControl2
        Me.chkShowPoneNumber.TabIndex = 40
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(708, 164)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "0"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(240, 30)
        Me.PersianDatePickerEndDate.TabIndex = 58
        '
        'cmbUnits
        '
        Me.cmbUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUnits.EditValue = 3
        Me.cmbUnits.Location = New System.Drawing.Point(695, 44)
        Me.cmbUnits.Name = "cmbUnits"
        Me.cmbUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUnits.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("فقط واحدهای بدهکار", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("فقط واحدهای تسویه شده", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("فقط واحدهای بستانکار", 3, -1)})
        Me.cmbUnits.Size = New System.Drawing.Size(219, 20)
        Me.cmbUnits.StyleController = Me.LayoutControl2
        Me.cmbUnits.TabIndex = 40
        '
        'btnCreateReport
        '
        Me.btnCreateReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateReport.Image = CType(resources.GetObject("btnCreateReport.Image"), System.Drawing.Image)
        Me.btnCreateReport.Location = New System.Drawing.Point(695, 400)
        Me.btnCreateReport.Name = "btnCreateReport"
        Me.btnCreateReport.Size = New System.Drawing.Size(296, 38)
        Me.btnCreateReport.StyleController = Me.LayoutControl2
        Me.btnCreateReport.TabIndex = 9
        Me.btnCreateReport.Text = "ایجاد گزارش"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = Nothing
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "برو به صفحه بعد"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "برو به صفحه قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "شماره {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(12, 12)
        Me.grdResult.MainView = Me.grdviewResult
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemMemoEdit1})
        Me.grdResult.Size = New System.Drawing.Size(679, 545)
        Me.grdResult.TabIndex = 10
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewResult})
        '
        'grdviewResult
        '
        Me.grdviewResult.Appearance.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewResult.Appearance.FooterPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewResult.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewResult.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewResult.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewResult.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewResult.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewResult.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewResult.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnit, Me.colOwnerTenant, Me.colPersonCredit, Me.colGroup, Me.colDebitAmount, Me.colPersonName, Me.colDebitList, Me.colToPay, Me.colDebitAmountCurrentMonth, Me.colJariDebit, Me.colOmraniDebit, Me.colOtherDebit})
        Me.grdviewResult.GridControl = Me.grdResult
        Me.grdviewResult.Name = "grdviewResult"
        Me.grdviewResult.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdviewResult.OptionsFind.AlwaysVisible = True
        Me.grdviewResult.OptionsFind.FindNullPrompt = "جستجوی لیست"
        Me.grdviewResult.OptionsFind.ShowCloseButton = False
        Me.grdviewResult.OptionsNavigation.AutoFocusNewRow = True
        Me.grdviewResult.OptionsPrint.AllowMultilineHeaders = True
        Me.grdviewResult.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewResult.OptionsView.AllowCellMerge = True
        Me.grdviewResult.OptionsView.ColumnAutoWidth = False
        Me.grdviewResult.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewResult.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewResult.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office
        Me.grdviewResult.OptionsView.RowAutoHeight = True
        Me.grdviewResult.OptionsView.ShowFooter = True
        Me.grdviewResult.OptionsView.ShowGroupPanel = False
        Me.grdviewResult.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroup, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnit, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colUnit
        '
        Me.colUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnit.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnit.Caption = "واحد"
        Me.colUnit.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colUnit.FieldName = "UnitNumber"
        Me.colUnit.MinWidth = 50
        Me.colUnit.Name = "colUnit"
        Me.colUnit.OptionsColumn.AllowEdit = False
        Me.colUnit.OptionsColumn.AllowFocus = False
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 1
        Me.colUnit.Width = 50
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colOwnerTenant
        '
        Me.colOwnerTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwnerTenant.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colOwnerTenant.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerTenant.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerTenant.Caption = "مالک/مستاجر"
        Me.colOwnerTenant.FieldName = "OwnerTenant"
        Me.colOwnerTenant.MaxWidth = 75
        Me.colOwnerTenant.MinWidth = 75
        Me.colOwnerTenant.Name = "colOwnerTenant"
        Me.colOwnerTenant.OptionsColumn.AllowEdit = False
        Me.colOwnerTenant.OptionsColumn.AllowFocus = False
        Me.colOwnerTenant.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOwnerTenant.Visible = True
        Me.colOwnerTenant.VisibleIndex = 3
        '
        'colPersonCredit
        '
        Me.colPersonCredit.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonCredit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonCredit.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPersonCredit.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonCredit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonCredit.Caption = "مهلت"
        Me.colPersonCredit.DisplayFormat.FormatString = "N00"
        Me.colPersonCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPersonCredit.FieldName = "personDebitAmount"
        Me.colPersonCredit.Name = "colPersonCredit"
        Me.colPersonCredit.OptionsColumn.AllowEdit = False
        Me.colPersonCredit.OptionsColumn.AllowFocus = False
        Me.colPersonCredit.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPersonCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "personDebitAmount", "{0}")})
        Me.colPersonCredit.Visible = True
        Me.colPersonCredit.VisibleIndex = 9
        Me.colPersonCredit.Width = 80
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroup.Caption = "گروه"
        Me.colGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroup.FieldName = "groupID"
        Me.colGroup.MaxWidth = 100
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.OptionsColumn.AllowFocus = False
        Me.colGroup.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 0
        Me.colGroup.Width = 81
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'colDebitAmount
        '
        Me.colDebitAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDebitAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDebitAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDebitAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDebitAmount.Caption = "جمع کل"
        Me.colDebitAmount.DisplayFormat.FormatString = "N00"
        Me.colDebitAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDebitAmount.FieldName = "DebitAmount"
        Me.colDebitAmount.MaxWidth = 110
        Me.colDebitAmount.Name = "colDebitAmount"
        Me.colDebitAmount.OptionsColumn.AllowEdit = False
        Me.colDebitAmount.OptionsColumn.AllowFocus = False
        Me.colDebitAmount.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDebitAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DebitAmount", "{0}")})
        Me.colDebitAmount.Width = 81
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "مشخصات"
        Me.colPersonName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPersonName.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PersonName", "تعداد{0}")})
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 80
        '
        'colDebitList
        '
        Me.colDebitList.AppearanceHeader.Options.UseTextOptions = True
        Me.colDebitList.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDebitList.Caption = "ریز بدهی"
        Me.colDebitList.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDebitList.FieldName = "DebitDetails"
        Me.colDebitList.MaxWidth = 357
        Me.colDebitList.Name = "colDebitList"
        Me.colDebitList.OptionsColumn.AllowEdit = False
        Me.colDebitList.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDebitList.Visible = True
        Me.colDebitList.VisibleIndex = 8
        Me.colDebitList.Width = 357
        '
        'colToPay
        '
        Me.colToPay.AppearanceCell.Options.UseTextOptions = True
        Me.colToPay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colToPay.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colToPay.AppearanceHeader.Options.UseTextOptions = True
        Me.colToPay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colToPay.Caption = "قابل پرداخت"
        Me.colToPay.DisplayFormat.FormatString = "N00"
        Me.colToPay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colToPay.FieldName = "ToPay"
        Me.colToPay.MinWidth = 60
        Me.colToPay.Name = "colToPay"
        Me.colToPay.OptionsColumn.AllowEdit = False
        Me.colToPay.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colToPay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ToPay", "{0}")})
        Me.colToPay.Visible = True
        Me.colToPay.VisibleIndex = 10
        Me.colToPay.Width = 100
        '
        'colDebitAmountCurrentMonth
        '
        Me.colDebitAmountCurrentMonth.AppearanceCell.Options.UseTextOptions = True
        Me.colDebitAmountCurrentMonth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDebitAmountCurrentMonth.AppearanceHeader.Options.UseTextOptions = True
        Me.colDebitAmountCurrentMonth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDebitAmountCurrentMonth.Caption = "ماهیانه"
        Me.colDebitAmountCurrentMonth.DisplayFormat.FormatString = "N00"
        Me.colDebitAmountCurrentMonth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDebitAmountCurrentMonth.FieldName = "MonthDebit"
        Me.colDebitAmountCurrentMonth.MaxWidth = 100
        Me.colDebitAmountCurrentMonth.Name = "colDebitAmountCurrentMonth"
        Me.colDebitAmountCurrentMonth.OptionsColumn.AllowEdit = False
        Me.colDebitAmountCurrentMonth.OptionsColumn.AllowFocus = False
        Me.colDebitAmountCurrentMonth.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDebitAmountCurrentMonth.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MonthDebit", "{0}")})
        Me.colDebitAmountCurrentMonth.Visible = True
        Me.colDebitAmountCurrentMonth.VisibleIndex = 4
        '
        'colJariDebit
        '
        Me.colJariDebit.AppearanceCell.Options.UseTextOptions = True
        Me.colJariDebit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colJariDebit.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colJariDebit.AppearanceHeader.Options.UseTextOptions = True
        Me.colJariDebit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJariDebit.Caption = "جاری"
        Me.colJariDebit.DisplayFormat.FormatString = "N00"
        Me.colJariDebit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJariDebit.FieldName = "JariDebit"
        Me.colJariDebit.Name = "colJariDebit"
        Me.colJariDebit.OptionsColumn.AllowEdit = False
        Me.colJariDebit.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colJariDebit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "JariDebit", "{0}")})
        Me.colJariDebit.Visible = True
        Me.colJariDebit.VisibleIndex = 5
        '
        'colOmraniDebit
        '
        Me.colOmraniDebit.AppearanceCell.Options.UseTextOptions = True
        Me.colOmraniDebit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOmraniDebit.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colOmraniDebit.AppearanceHeader.Options.UseTextOptions = True
        Me.colOmraniDebit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOmraniDebit.Caption = "عمرانی"
        Me.colOmraniDebit.DisplayFormat.FormatString = "N00"
        Me.colOmraniDebit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOmraniDebit.FieldName = "OmraniDebit"
        Me.colOmraniDebit.Name = "colOmraniDebit"
        Me.colOmraniDebit.OptionsColumn.AllowEdit = False
        Me.colOmraniDebit.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOmraniDebit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OmraniDebit", "{0}")})
        Me.colOmraniDebit.Visible = True
        Me.colOmraniDebit.VisibleIndex = 6
        '
        'colOtherDebit
        '
        Me.colOtherDebit.AppearanceCell.Options.UseTextOptions = True
        Me.colOtherDebit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOtherDebit.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colOtherDebit.AppearanceHeader.Options.UseTextOptions = True
        Me.colOtherDebit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOtherDebit.Caption = "سایر"
        Me.colOtherDebit.DisplayFormat.FormatString = "N00"
        Me.colOtherDebit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOtherDebit.FieldName = "OtherDebit"
        Me.colOtherDebit.Name = "colOtherDebit"
        Me.colOtherDebit.OptionsColumn.AllowEdit = False
        Me.colOtherDebit.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOtherDebit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OtherDebit", "{0}")})
        Me.colOtherDebit.Visible = True
        Me.colOtherDebit.VisibleIndex = 7
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(695, 519)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(296, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem1, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.lcgConditions, Me.lciGroups, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem8, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1003, 569)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.grdResult
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(683, 549)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.cmbUnits
        Me.LayoutControlItem1.Location = New System.Drawing.Point(683, 32)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(300, 24)
        Me.LayoutControlItem1.Text = "گروه‌بندی ها"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(72, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(683, 507)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(300, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(683, 495)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(300, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(300, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(300, 12)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkShowPoneNumber
        Me.LayoutControlItem7.Location = New System.Drawing.Point(683, 342)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(300, 23)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkOnlyResidents
        Me.LayoutControlItem9.Location = New System.Drawing.Point(683, 319)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(300, 23)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.chkShowDetails
        Me.LayoutControlItem10.Location = New System.Drawing.Point(683, 430)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(300, 23)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'lcgConditions
        '
        Me.lcgConditions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.lciMoreThanMonthlyCharge, Me.lciMoreThanOmraniDues, Me.lciMoreThanDuesAmount, Me.lciLessThanDuesAmount, Me.LayoutControlItem14, Me.LayoutControlItem2, Me.lciMoreThanOtherDues, Me.LayoutControlGroup1})
        Me.lcgConditions.Location = New System.Drawing.Point(683, 88)
        Me.lcgConditions.Name = "lcgConditions"
        Me.lcgConditions.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgConditions.Size = New System.Drawing.Size(300, 231)
        Me.lcgConditions.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgConditions.Text = "شرایط بدهی"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.chkMoreThanMonthlyCharge
        Me.LayoutControlItem11.Location = New System.Drawing.Point(241, 91)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.chkMoreThanOmraniDues
        Me.LayoutControlItem12.Location = New System.Drawing.Point(241, 115)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.chkMoreThanDuesAmount
        Me.LayoutControlItem13.Location = New System.Drawing.Point(241, 163)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'lciMoreThanMonthlyCharge
        '
        Me.lciMoreThanMonthlyCharge.Control = Me.spnMoreThanJariDues
        Me.lciMoreThanMonthlyCharge.Location = New System.Drawing.Point(0, 91)
        Me.lciMoreThanMonthlyCharge.Name = "lciMoreThanMonthlyCharge"
        Me.lciMoreThanMonthlyCharge.Size = New System.Drawing.Size(241, 24)
        Me.lciMoreThanMonthlyCharge.Text = "جاری"
        Me.lciMoreThanMonthlyCharge.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanMonthlyCharge.TextSize = New System.Drawing.Size(124, 13)
        '
        'lciMoreThanOmraniDues
        '
        Me.lciMoreThanOmraniDues.Control = Me.spnMoreThanOmraniDues
        Me.lciMoreThanOmraniDues.Location = New System.Drawing.Point(0, 115)
        Me.lciMoreThanOmraniDues.Name = "lciMoreThanOmraniDues"
        Me.lciMoreThanOmraniDues.Size = New System.Drawing.Size(241, 24)
        Me.lciMoreThanOmraniDues.Text = "عمرانی"
        Me.lciMoreThanOmraniDues.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanOmraniDues.TextSize = New System.Drawing.Size(124, 13)
        '
        'lciMoreThanDuesAmount
        '
        Me.lciMoreThanDuesAmount.Control = Me.txtMoreThanDuesAmount
        Me.lciMoreThanDuesAmount.Location = New System.Drawing.Point(0, 163)
        Me.lciMoreThanDuesAmount.Name = "lciMoreThanDuesAmount"
        Me.lciMoreThanDuesAmount.Size = New System.Drawing.Size(241, 24)
        Me.lciMoreThanDuesAmount.Text = "جمع کل"
        Me.lciMoreThanDuesAmount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanDuesAmount.TextSize = New System.Drawing.Size(124, 13)
        '
        'lciLessThanDuesAmount
        '
        Me.lciLessThanDuesAmount.Control = Me.txtLessThanDuesAmount
        Me.lciLessThanDuesAmount.Location = New System.Drawing.Point(0, 187)
        Me.lciLessThanDuesAmount.Name = "lciLessThanDuesAmount"
        Me.lciLessThanDuesAmount.Size = New System.Drawing.Size(241, 24)
        Me.lciLessThanDuesAmount.Text = "جمع کل"
        Me.lciLessThanDuesAmount.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciLessThanDuesAmount.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.chkLessThanDuesAmount
        Me.LayoutControlItem14.Location = New System.Drawing.Point(241, 187)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chkMoreThanOtherDues
        Me.LayoutControlItem2.Location = New System.Drawing.Point(241, 139)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciMoreThanOtherDues
        '
        Me.lciMoreThanOtherDues.Control = Me.spnMoreThanOtherDues
        Me.lciMoreThanOtherDues.Location = New System.Drawing.Point(0, 139)
        Me.lciMoreThanOtherDues.Name = "lciMoreThanOtherDues"
        Me.lciMoreThanOtherDues.Size = New System.Drawing.Size(241, 24)
        Me.lciMoreThanOtherDues.Text = "سایر"
        Me.lciMoreThanOtherDues.TextLocation = DevExpress.Utils.Locations.Left
        Me.lciMoreThanOtherDues.TextSize = New System.Drawing.Size(124, 13)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciFromDate, Me.lciEndDate})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(298, 91)
        Me.LayoutControlGroup1.Text = "بازه محاسبه بدهی"
        Me.LayoutControlGroup1.TextLocation = DevExpress.Utils.Locations.Top
        '
        'lciFromDate
        '
        Me.lciFromDate.Control = Me.PersianDatePickerFromDate
        Me.lciFromDate.Location = New System.Drawing.Point(0, 0)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(255, 34)
        Me.lciFromDate.Text = "از تاریخ"
        Me.lciFromDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciFromDate.TextSize = New System.Drawing.Size(7, 13)
        Me.lciFromDate.TextToControlDistance = 5
        '
        'lciEndDate
        '
        Me.lciEndDate.Control = Me.PersianDatePickerEndDate
        Me.lciEndDate.Location = New System.Drawing.Point(0, 34)
        Me.lciEndDate.Name = "lciEndDate"
        Me.lciEndDate.Size = New System.Drawing.Size(255, 34)
        Me.lciEndDate.Text = "تا تاریخ"
        Me.lciEndDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciEndDate.TextSize = New System.Drawing.Size(6, 13)
        Me.lciEndDate.TextToControlDistance = 5
        '
        'lciGroups
        '
        Me.lciGroups.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciGroups.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciGroups.Control = Me.GroupSelector1
        Me.lciGroups.Location = New System.Drawing.Point(683, 0)
        Me.lciGroups.Name = "lciGroups"
        Me.lciGroups.Size = New System.Drawing.Size(300, 32)
        Me.lciGroups.Text = "گروه"
        Me.lciGroups.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGroups.TextSize = New System.Drawing.Size(72, 13)
        Me.lciGroups.TextToControlDistance = 5
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.MultiDuesKindSelector1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(683, 56)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(82, 32)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(300, 32)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "نوع بدهی"
        Me.LayoutControlItem15.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(72, 20)
        Me.LayoutControlItem15.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.chkWithOwnerTenantIfHasCredit
        Me.LayoutControlItem16.Location = New System.Drawing.Point(683, 365)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(300, 23)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnCreateReport
        Me.LayoutControlItem8.Location = New System.Drawing.Point(683, 388)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(300, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem3.Location = New System.Drawing.Point(683, 453)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(300, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی Excel"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Bedehi.xlsx"
        Me.SaveFileDialog1.Filter = "Excel|*.xlsx"
        '
        'rptBedehiVahedha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1003, 569)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "rptBedehiVahedha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش بدهی واحدها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWithOwnerTenantIfHasCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanOtherDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLessThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnMoreThanJariDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanDuesAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanOmraniDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreThanMonthlyCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyResidents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowPoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgConditions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanOmraniDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanDuesAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLessThanDuesAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoreThanOtherDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewResult As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnerTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCreateReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colDebitAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbUnits As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDebitList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colToPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebitAmountCurrentMonth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJariDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOtherDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersianDatePickerEndDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciEndDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowPoneNumber As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkOnlyResidents As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowDetails As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanMonthlyCharge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lcgConditions As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanDuesAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMoreThanOmraniDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtMoreThanDuesAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnMoreThanOmraniDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnMoreThanJariDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciMoreThanMonthlyCharge As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMoreThanOmraniDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMoreThanDuesAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkLessThanDuesAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtLessThanDuesAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciLessThanDuesAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciGroups As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerFromDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MultiDuesKindSelector1 As MultiDuesKindSelector
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colOmraniDebit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spnMoreThanOtherDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkMoreThanOtherDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMoreThanOtherDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkWithOwnerTenantIfHasCredit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class
