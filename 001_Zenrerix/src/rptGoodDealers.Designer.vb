<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGoodDealers
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptGoodDealers))
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupContainerControlSelectedDues = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.trlsDuesKinds = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolDuesTypeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolDuesKindId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsColDuesTitle = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnDeSelectAllDuesTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllDuesTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PopupContainerEditSelectedDues = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.chkOnlyWithoutDues = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPaidMustBeContinuously = New DevExpress.XtraEditors.CheckEdit()
        Me.spnedtGoodDeallerToDay = New DevExpress.XtraEditors.SpinEdit()
        Me.spnedtGoodDeallerTimes = New DevExpress.XtraEditors.SpinEdit()
        Me.PersianDatePickerFromDate = New PersianDatePicker.PersianDatePicker()
        Me.GroupSelector1 = New GroupSelector()
        Me.chkShowPhoneNumber = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbUnits = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnCreateReport = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewResult = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPaymentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgConditions = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroups = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEndDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlSelectedDues.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.trlsDuesKinds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerEditSelectedDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyWithoutDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidMustBeContinuously.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtGoodDeallerToDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtGoodDeallerTimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl2.Controls.Add(Me.PopupContainerControlSelectedDues)
        Me.LayoutControl2.Controls.Add(Me.PopupContainerEditSelectedDues)
        Me.LayoutControl2.Controls.Add(Me.chkOnlyWithoutDues)
        Me.LayoutControl2.Controls.Add(Me.chkPaidMustBeContinuously)
        Me.LayoutControl2.Controls.Add(Me.spnedtGoodDeallerToDay)
        Me.LayoutControl2.Controls.Add(Me.spnedtGoodDeallerTimes)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerFromDate)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.chkShowPhoneNumber)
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
        Me.LayoutControl2.Size = New System.Drawing.Size(1013, 564)
        Me.LayoutControl2.TabIndex = 39
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(685, 313)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(316, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl2
        Me.DropDownButtonPrint.TabIndex = 114
        Me.DropDownButtonPrint.Text = "چاپ جدول"
        '
        'PopupContainerControlSelectedDues
        '
        Me.PopupContainerControlSelectedDues.Controls.Add(Me.LayoutControl3)
        Me.PopupContainerControlSelectedDues.Location = New System.Drawing.Point(105, 82)
        Me.PopupContainerControlSelectedDues.Name = "PopupContainerControlSelectedDues"
        Me.PopupContainerControlSelectedDues.Size = New System.Drawing.Size(470, 314)
        Me.PopupContainerControlSelectedDues.TabIndex = 100
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.trlsDuesKinds)
        Me.LayoutControl3.Controls.Add(Me.btnDeSelectAllDuesTypes)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllDuesTypes)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(470, 314)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'trlsDuesKinds
        '
        Me.trlsDuesKinds.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolDuesTypeId, Me.trlscolDuesKindId, Me.trlsColDuesTitle})
        Me.trlsDuesKinds.Location = New System.Drawing.Point(4, 4)
        Me.trlsDuesKinds.Name = "trlsDuesKinds"
        Me.trlsDuesKinds.OptionsView.EnableAppearanceEvenRow = True
        Me.trlsDuesKinds.OptionsView.EnableAppearanceOddRow = True
        Me.trlsDuesKinds.OptionsView.ShowCheckBoxes = True
        Me.trlsDuesKinds.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.trlsDuesKinds.Size = New System.Drawing.Size(462, 264)
        Me.trlsDuesKinds.TabIndex = 97
        '
        'trlscolDuesTypeId
        '
        Me.trlscolDuesTypeId.Caption = "شناسه نوع"
        Me.trlscolDuesTypeId.FieldName = "dt"
        Me.trlscolDuesTypeId.Name = "trlscolDuesTypeId"
        '
        'trlscolDuesKindId
        '
        Me.trlscolDuesKindId.Caption = "شناسه نوع"
        Me.trlscolDuesKindId.FieldName = "dk"
        Me.trlscolDuesKindId.Name = "trlscolDuesKindId"
        '
        'trlsColDuesTitle
        '
        Me.trlsColDuesTitle.Caption = "حق و عوارض"
        Me.trlsColDuesTitle.FieldName = "Title"
        Me.trlsColDuesTitle.MinWidth = 52
        Me.trlsColDuesTitle.Name = "trlsColDuesTitle"
        Me.trlsColDuesTitle.Visible = True
        Me.trlsColDuesTitle.VisibleIndex = 0
        Me.trlsColDuesTitle.Width = 449
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnDeSelectAllDuesTypes
        '
        Me.btnDeSelectAllDuesTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAllDuesTypes.Image = CType(resources.GetObject("btnDeSelectAllDuesTypes.Image"), System.Drawing.Image)
        Me.btnDeSelectAllDuesTypes.Location = New System.Drawing.Point(4, 272)
        Me.btnDeSelectAllDuesTypes.Name = "btnDeSelectAllDuesTypes"
        Me.btnDeSelectAllDuesTypes.Size = New System.Drawing.Size(229, 38)
        Me.btnDeSelectAllDuesTypes.StyleController = Me.LayoutControl3
        Me.btnDeSelectAllDuesTypes.TabIndex = 94
        Me.btnDeSelectAllDuesTypes.Text = "عدم انتخاب همه"
        '
        'btnSelectAllDuesTypes
        '
        Me.btnSelectAllDuesTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllDuesTypes.Image = CType(resources.GetObject("btnSelectAllDuesTypes.Image"), System.Drawing.Image)
        Me.btnSelectAllDuesTypes.Location = New System.Drawing.Point(237, 272)
        Me.btnSelectAllDuesTypes.Name = "btnSelectAllDuesTypes"
        Me.btnSelectAllDuesTypes.Size = New System.Drawing.Size(229, 38)
        Me.btnSelectAllDuesTypes.StyleController = Me.LayoutControl3
        Me.btnSelectAllDuesTypes.TabIndex = 93
        Me.btnSelectAllDuesTypes.Text = "انتخاب همه"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem19, Me.LayoutControlItem11})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(470, 314)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnSelectAllDuesTypes
        Me.LayoutControlItem2.Location = New System.Drawing.Point(233, 268)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(233, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeSelectAllDuesTypes
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 268)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(233, 42)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.trlsDuesKinds
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(466, 268)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'PopupContainerEditSelectedDues
        '
        Me.PopupContainerEditSelectedDues.EditValue = "انتخاب همه"
        Me.PopupContainerEditSelectedDues.Location = New System.Drawing.Point(688, 89)
        Me.PopupContainerEditSelectedDues.Name = "PopupContainerEditSelectedDues"
        Me.PopupContainerEditSelectedDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEditSelectedDues.Properties.PopupControl = Me.PopupContainerControlSelectedDues
        Me.PopupContainerEditSelectedDues.Size = New System.Drawing.Size(261, 20)
        Me.PopupContainerEditSelectedDues.StyleController = Me.LayoutControl2
        Me.PopupContainerEditSelectedDues.TabIndex = 95
        '
        'chkOnlyWithoutDues
        '
        Me.chkOnlyWithoutDues.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnlyWithoutDues.Location = New System.Drawing.Point(686, 224)
        Me.chkOnlyWithoutDues.Name = "chkOnlyWithoutDues"
        Me.chkOnlyWithoutDues.Properties.Caption = "فقط عضوهایی که حق و عوارض دارند"
        Me.chkOnlyWithoutDues.Size = New System.Drawing.Size(314, 19)
        Me.chkOnlyWithoutDues.StyleController = Me.LayoutControl2
        Me.chkOnlyWithoutDues.TabIndex = 69
        '
        'chkPaidMustBeContinuously
        '
        Me.chkPaidMustBeContinuously.Location = New System.Drawing.Point(686, 201)
        Me.chkPaidMustBeContinuously.Name = "chkPaidMustBeContinuously"
        Me.chkPaidMustBeContinuously.Properties.Caption = "پرداخت باید متوالی بوده و رکورد آخرین پرداخت ملاک باشد"
        Me.chkPaidMustBeContinuously.Size = New System.Drawing.Size(314, 19)
        Me.chkPaidMustBeContinuously.StyleController = Me.LayoutControl2
        Me.chkPaidMustBeContinuously.TabIndex = 68
        '
        'spnedtGoodDeallerToDay
        '
        Me.spnedtGoodDeallerToDay.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnedtGoodDeallerToDay.Location = New System.Drawing.Point(784, 169)
        Me.spnedtGoodDeallerToDay.Name = "spnedtGoodDeallerToDay"
        Me.spnedtGoodDeallerToDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnedtGoodDeallerToDay.Properties.Appearance.Options.UseFont = True
        Me.spnedtGoodDeallerToDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtGoodDeallerToDay.Properties.IsFloatValue = False
        Me.spnedtGoodDeallerToDay.Properties.Mask.EditMask = "N00"
        Me.spnedtGoodDeallerToDay.Properties.MaxValue = New Decimal(New Integer() {366, 0, 0, 0})
        Me.spnedtGoodDeallerToDay.Size = New System.Drawing.Size(50, 28)
        Me.spnedtGoodDeallerToDay.StyleController = Me.LayoutControl2
        Me.spnedtGoodDeallerToDay.TabIndex = 99
        '
        'spnedtGoodDeallerTimes
        '
        Me.spnedtGoodDeallerTimes.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtGoodDeallerTimes.Location = New System.Drawing.Point(880, 169)
        Me.spnedtGoodDeallerTimes.Name = "spnedtGoodDeallerTimes"
        Me.spnedtGoodDeallerTimes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnedtGoodDeallerTimes.Properties.Appearance.Options.UseFont = True
        Me.spnedtGoodDeallerTimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnedtGoodDeallerTimes.Properties.IsFloatValue = False
        Me.spnedtGoodDeallerTimes.Properties.Mask.EditMask = "N00"
        Me.spnedtGoodDeallerTimes.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spnedtGoodDeallerTimes.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtGoodDeallerTimes.Size = New System.Drawing.Size(50, 28)
        Me.spnedtGoodDeallerTimes.StyleController = Me.LayoutControl2
        Me.spnedtGoodDeallerTimes.TabIndex = 40
        '
        'PersianDatePickerFromDate
        '
        Me.PersianDatePickerFromDate.EnterMoveNextControl = False
        Me.PersianDatePickerFromDate.LoadEmpty = False
        Me.PersianDatePickerFromDate.Location = New System.Drawing.Point(819, 113)
        Me.PersianDatePickerFromDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFromDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFromDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerFromDate.Name = "PersianDatePickerFromDate"
        Me.PersianDatePickerFromDate.ReadOnly = False
        Me.PersianDatePickerFromDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFromDate.Serial = "R"
        Me.PersianDatePickerFromDate.Size = New System.Drawing.Size(130, 30)
        Me.PersianDatePickerFromDate.TabIndex = 68
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(685, 12)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(239, 28)
        Me.GroupSelector1.TabIndex = 66
        '
        'chkShowPhoneNumber
        '
        Me.chkShowPhoneNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowPhoneNumber.Location = New System.Drawing.Point(685, 248)
        Me.chkShowPhoneNumber.Name = "chkShowPhoneNumber"
        Me.chkShowPhoneNumber.Properties.Caption = "نمایش اطلاعات کامل عضو"
        Me.chkShowPhoneNumber.Size = New System.Drawing.Size(316, 19)
        Me.chkShowPhoneNumber.StyleController = Me.LayoutControl2
        Me.chkShowPhoneNumber.TabIndex = 40
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(688, 113)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "R"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(116, 30)
        Me.PersianDatePickerEndDate.TabIndex = 58
        '
        'cmbUnits
        '
        Me.cmbUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUnits.EditValue = 3
        Me.cmbUnits.Location = New System.Drawing.Point(685, 44)
        Me.cmbUnits.Name = "cmbUnits"
        Me.cmbUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUnits.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مالک", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مستاجر", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه اعضا", 3, -1)})
        Me.cmbUnits.Size = New System.Drawing.Size(239, 20)
        Me.cmbUnits.StyleController = Me.LayoutControl2
        Me.cmbUnits.TabIndex = 40
        '
        'btnCreateReport
        '
        Me.btnCreateReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateReport.Image = CType(resources.GetObject("btnCreateReport.Image"), System.Drawing.Image)
        Me.btnCreateReport.Location = New System.Drawing.Point(685, 271)
        Me.btnCreateReport.Name = "btnCreateReport"
        Me.btnCreateReport.Size = New System.Drawing.Size(316, 38)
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
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولی"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخری"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "موردشماره {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(12, 12)
        Me.grdResult.MainView = Me.grdviewResult
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemMemoEdit1})
        Me.grdResult.Size = New System.Drawing.Size(669, 540)
        Me.grdResult.TabIndex = 10
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewResult})
        '
        'grdviewResult
        '
        Me.grdviewResult.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewResult.Appearance.FooterPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewResult.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewResult.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewResult.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewResult.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewResult.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewResult.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewResult.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewResult.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnit, Me.colOwnerTenant, Me.colGroup, Me.colPersonName, Me.colPaymentNo})
        Me.grdviewResult.GridControl = Me.grdResult
        Me.grdviewResult.Name = "grdviewResult"
        Me.grdviewResult.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdviewResult.OptionsFind.AlwaysVisible = True
        Me.grdviewResult.OptionsFind.FindNullPrompt = "جستجو"
        Me.grdviewResult.OptionsFind.ShowCloseButton = False
        Me.grdviewResult.OptionsPrint.AllowMultilineHeaders = True
        Me.grdviewResult.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewResult.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewResult.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewResult.OptionsView.RowAutoHeight = True
        Me.grdviewResult.OptionsView.ShowGroupPanel = False
        Me.grdviewResult.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroup, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnit, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colUnit
        '
        Me.colUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnit.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnit.Caption = "شماره واحد"
        Me.colUnit.FieldName = "UnitNumber"
        Me.colUnit.MinWidth = 80
        Me.colUnit.Name = "colUnit"
        Me.colUnit.OptionsColumn.AllowEdit = False
        Me.colUnit.OptionsColumn.AllowFocus = False
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 1
        Me.colUnit.Width = 80
        '
        'colOwnerTenant
        '
        Me.colOwnerTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwnerTenant.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colOwnerTenant.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerTenant.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerTenant.Caption = "نوع عضو"
        Me.colOwnerTenant.FieldName = "UnitStatus"
        Me.colOwnerTenant.MaxWidth = 75
        Me.colOwnerTenant.MinWidth = 75
        Me.colOwnerTenant.Name = "colOwnerTenant"
        Me.colOwnerTenant.OptionsColumn.AllowEdit = False
        Me.colOwnerTenant.OptionsColumn.AllowFocus = False
        Me.colOwnerTenant.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colOwnerTenant.Visible = True
        Me.colOwnerTenant.VisibleIndex = 3
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroup.Caption = "گروه"
        Me.colGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroup.FieldName = "GroupId"
        Me.colGroup.MaxWidth = 300
        Me.colGroup.MinWidth = 100
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.OptionsColumn.AllowFocus = False
        Me.colGroup.OptionsColumn.ReadOnly = True
        Me.colGroup.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 0
        Me.colGroup.Width = 100
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "تحویل دهنده وجه"
        Me.colPersonName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPersonName.FieldName = "HandInPerson"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 80
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPaymentNo
        '
        Me.colPaymentNo.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentNo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPaymentNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaymentNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentNo.Caption = "شماره فیش پرداخت"
        Me.colPaymentNo.FieldName = "PaymentNo"
        Me.colPaymentNo.MinWidth = 60
        Me.colPaymentNo.Name = "colPaymentNo"
        Me.colPaymentNo.OptionsColumn.AllowEdit = False
        Me.colPaymentNo.OptionsColumn.AllowFocus = False
        Me.colPaymentNo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPaymentNo.Visible = True
        Me.colPaymentNo.VisibleIndex = 4
        Me.colPaymentNo.Width = 100
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(685, 514)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(316, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem8, Me.LayoutControlItem1, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.lcgConditions, Me.lciGroups, Me.LayoutControlGroup1, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1013, 564)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.grdResult
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(673, 544)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnCreateReport
        Me.LayoutControlItem8.Location = New System.Drawing.Point(673, 259)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(320, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.cmbUnits
        Me.LayoutControlItem1.Location = New System.Drawing.Point(673, 32)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(320, 24)
        Me.LayoutControlItem1.Text = "نوع عضویت"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(72, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(673, 502)
        Me.LayoutControlItem5.Name = "LayoutControlItem11"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(320, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(673, 343)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(300, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(300, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(320, 159)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkShowPhoneNumber
        Me.LayoutControlItem7.Location = New System.Drawing.Point(673, 236)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(320, 23)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lcgConditions
        '
        Me.lcgConditions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.LayoutControlItem16, Me.SimpleLabelItem1, Me.LayoutControlItem18, Me.LayoutControlItem9})
        Me.lcgConditions.Location = New System.Drawing.Point(673, 138)
        Me.lcgConditions.Name = "lcgConditions"
        Me.lcgConditions.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgConditions.Size = New System.Drawing.Size(320, 98)
        Me.lcgConditions.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgConditions.Text = "گزارش به شرطی که"
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.spnedtGoodDeallerTimes
        Me.LayoutControlItem15.Location = New System.Drawing.Point(194, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(124, 32)
        Me.LayoutControlItem15.Text = "حداقل تعداد پرداخت"
        Me.LayoutControlItem15.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(65, 13)
        Me.LayoutControlItem15.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.spnedtGoodDeallerToDay
        Me.LayoutControlItem16.Location = New System.Drawing.Point(98, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(96, 32)
        Me.LayoutControlItem16.Text = "روز"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(37, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(98, 32)
        Me.SimpleLabelItem1.Text = "طی مدت"
        Me.SimpleLabelItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.chkPaidMustBeContinuously
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(318, 23)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkOnlyWithoutDues
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 55)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(318, 23)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'lciGroups
        '
        Me.lciGroups.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciGroups.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciGroups.Control = Me.GroupSelector1
        Me.lciGroups.Location = New System.Drawing.Point(673, 0)
        Me.lciGroups.Name = "lciGroups"
        Me.lciGroups.Size = New System.Drawing.Size(320, 32)
        Me.lciGroups.Text = "گروه"
        Me.lciGroups.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGroups.TextSize = New System.Drawing.Size(72, 13)
        Me.lciGroups.TextToControlDistance = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciFromDate, Me.lciEndDate, Me.LayoutControlItem10})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(673, 56)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(320, 82)
        Me.LayoutControlGroup1.Text = "فیلتر تاریخ"
        '
        'lciFromDate
        '
        Me.lciFromDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciFromDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciFromDate.Control = Me.PersianDatePickerFromDate
        Me.lciFromDate.Location = New System.Drawing.Point(131, 24)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(183, 34)
        Me.lciFromDate.Text = "از تاریخ"
        Me.lciFromDate.TextSize = New System.Drawing.Size(46, 13)
        '
        'lciEndDate
        '
        Me.lciEndDate.Control = Me.PersianDatePickerEndDate
        Me.lciEndDate.Location = New System.Drawing.Point(0, 24)
        Me.lciEndDate.Name = "lciEndDate"
        Me.lciEndDate.Size = New System.Drawing.Size(131, 34)
        Me.lciEndDate.Text = "تا"
        Me.lciEndDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciEndDate.TextSize = New System.Drawing.Size(6, 13)
        Me.lciEndDate.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.PopupContainerEditSelectedDues
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem2"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(314, 24)
        Me.LayoutControlItem10.Text = "حق و عوارض"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(46, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem3.Location = New System.Drawing.Point(673, 301)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(320, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(377, 262)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Manual
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OwnerControl = Me.trlsDuesKinds
        Me.FlyoutPanel2.Size = New System.Drawing.Size(259, 40)
        Me.FlyoutPanel2.TabIndex = 93
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMessageParentIsSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessageParentIsSelected.Appearance.Options.UseFont = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseForeColor = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseTextOptions = True
        Me.lblMessageParentIsSelected.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessageParentIsSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMessageParentIsSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessageParentIsSelected.Location = New System.Drawing.Point(0, 0)
        Me.lblMessageParentIsSelected.Name = "lblMessageParentIsSelected"
        Me.lblMessageParentIsSelected.Size = New System.Drawing.Size(259, 40)
        Me.lblMessageParentIsSelected.TabIndex = 1
        Me.lblMessageParentIsSelected.Text = "ابتدا والد گروه را انتخاب کنید"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "چاپ.xlsx"
        Me.SaveFileDialog1.Filter = "Excel Files|*.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "چاپ با فرمت اکسل"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1013, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 564)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1013, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 564)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1013, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 564)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ جدول"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptGoodDealers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1013, 564)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "rptGoodDealers"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "فهرست اعضایی که حق و عوارض راکد ندارند"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlSelectedDues.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.trlsDuesKinds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerEditSelectedDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyWithoutDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidMustBeContinuously.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtGoodDeallerToDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtGoodDeallerTimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgConditions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewResult As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnerTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCreateReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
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
    Friend WithEvents colPaymentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersianDatePickerEndDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciEndDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowPhoneNumber As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgConditions As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciGroups As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerFromDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnedtGoodDeallerTimes As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnedtGoodDeallerToDay As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents chkOnlyWithoutDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPaidMustBeContinuously As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PopupContainerEditSelectedDues As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PopupContainerControlSelectedDues As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents trlsDuesKinds As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolDuesTypeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolDuesKindId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsColDuesTitle As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDeSelectAllDuesTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllDuesTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem

End Class
