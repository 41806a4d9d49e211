Partial Class rptDues
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDues))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.MultiDuesKindSelector1 = New Zenrerix.MultiDuesKindSelector()
        Me.chkGroupPerPerson = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbSortType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.MultiUnitSelector1 = New Zenrerix.MultiUnitSelector()
        Me.cmbAggregateType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.PersianDatePickerPaidTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerPaidFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPaidPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbTopGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPayStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciToDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTopGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidPeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPaidTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciUnitsGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAggregateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupPerPerson = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDues = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDuesDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueKindAsText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainigAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditDueFor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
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
        CType(Me.chkGroupPerPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSortType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAggregateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaidPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTopGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTopGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPaidTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUnitsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAggregateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupPerPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.MultiDuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.chkGroupPerPerson)
        Me.LayoutControl1.Controls.Add(Me.cmbSortType)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.MultiUnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbAggregateType)
        Me.LayoutControl1.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl1.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPaidTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPaidFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPaidPeriod)
        Me.LayoutControl1.Controls.Add(Me.cmbGroup)
        Me.LayoutControl1.Controls.Add(Me.cmbTopGroup)
        Me.LayoutControl1.Controls.Add(Me.cmbPayStatus)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnList)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPeriod)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(973, 192, 253, 367)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(240, 458)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(-41, 626)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(274, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 115
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'MultiDuesKindSelector1
        '
        Me.MultiDuesKindSelector1.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiDuesKindSelector1.Appearance.Options.UseFont = True
        Me.MultiDuesKindSelector1.Location = New System.Drawing.Point(-41, 31)
        Me.MultiDuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiDuesKindSelector1.Name = "MultiDuesKindSelector1"
        Me.MultiDuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiDuesKindSelector1.Size = New System.Drawing.Size(274, 28)
        Me.MultiDuesKindSelector1.TabIndex = 100
        '
        'chkGroupPerPerson
        '
        Me.chkGroupPerPerson.EditValue = True
        Me.chkGroupPerPerson.Location = New System.Drawing.Point(-41, 537)
        Me.chkGroupPerPerson.Name = "chkGroupPerPerson"
        Me.chkGroupPerPerson.Properties.Caption = "گروهبندی بر اساس اشخاص"
        Me.chkGroupPerPerson.Size = New System.Drawing.Size(175, 19)
        Me.chkGroupPerPerson.StyleController = Me.LayoutControl1
        Me.chkGroupPerPerson.TabIndex = 99
        '
        'cmbSortType
        '
        Me.cmbSortType.EditValue = "شناسه"
        Me.cmbSortType.Location = New System.Drawing.Point(-41, 560)
        Me.cmbSortType.Name = "cmbSortType"
        Me.cmbSortType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSortType.Properties.DropDownRows = 8
        Me.cmbSortType.Properties.Items.AddRange(New Object() {"شناسه", "تاریخ عضویت", "نام و نام خانوادگی", "تاریخ شروع قرارداد", "تاریخ پایان قرارداد", "تاریخ تولد", "تاریخ فوت", "شماره گروهی حواله دارایی"})
        Me.cmbSortType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSortType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSortType.Size = New System.Drawing.Size(175, 20)
        Me.cmbSortType.StyleController = Me.LayoutControl1
        Me.cmbSortType.TabIndex = 95
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(-41, 175)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(175, 28)
        Me.GroupSelector1.TabIndex = 98
        '
        'MultiUnitSelector1
        '
        Me.MultiUnitSelector1.Location = New System.Drawing.Point(-41, 143)
        Me.MultiUnitSelector1.MaximumSize = New System.Drawing.Size(0, 28)
        Me.MultiUnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiUnitSelector1.Name = "MultiUnitSelector1"
        Me.MultiUnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiUnitSelector1.Size = New System.Drawing.Size(175, 28)
        Me.MultiUnitSelector1.TabIndex = 97
        '
        'cmbAggregateType
        '
        Me.cmbAggregateType.EditValue = "شماره شناسه"
        Me.cmbAggregateType.Location = New System.Drawing.Point(-41, 513)
        Me.cmbAggregateType.Name = "cmbAggregateType"
        Me.cmbAggregateType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAggregateType.Properties.DropDownRows = 8
        Me.cmbAggregateType.Properties.Items.AddRange(New Object() {"شماره شناسه", "نام شخص", "بر اساس نوع حق عضویت", "بر اساس نوع شخص", "بر اساس گروه کاربری"})
        Me.cmbAggregateType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAggregateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAggregateType.Size = New System.Drawing.Size(175, 20)
        Me.cmbAggregateType.StyleController = Me.LayoutControl1
        Me.cmbAggregateType.TabIndex = 94
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(-41, 443)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ واریز وجه به صندوق"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ سررسید چک")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(175, 66)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl1
        Me.rdgrpChequeDateType.TabIndex = 94
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(-41, 415)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بلی"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(175, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl1
        Me.tsCheckChequeDate.TabIndex = 94
        '
        'PersianDatePickerPaidTo
        '
        Me.PersianDatePickerPaidTo.EnterMoveNextControl = False
        Me.PersianDatePickerPaidTo.LoadEmpty = False
        Me.PersianDatePickerPaidTo.Location = New System.Drawing.Point(-41, 381)
        Me.PersianDatePickerPaidTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPaidTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPaidTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPaidTo.Name = "PersianDatePickerPaidTo"
        Me.PersianDatePickerPaidTo.ReadOnly = False
        Me.PersianDatePickerPaidTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPaidTo.Serial = "fa-IR"
        Me.PersianDatePickerPaidTo.Size = New System.Drawing.Size(175, 30)
        Me.PersianDatePickerPaidTo.TabIndex = 93
        '
        'PersianDatePickerPaidFrom
        '
        Me.PersianDatePickerPaidFrom.EnterMoveNextControl = False
        Me.PersianDatePickerPaidFrom.LoadEmpty = False
        Me.PersianDatePickerPaidFrom.Location = New System.Drawing.Point(-41, 347)
        Me.PersianDatePickerPaidFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPaidFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPaidFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerPaidFrom.Name = "PersianDatePickerPaidFrom"
        Me.PersianDatePickerPaidFrom.ReadOnly = False
        Me.PersianDatePickerPaidFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPaidFrom.Serial = "fa-IR"
        Me.PersianDatePickerPaidFrom.Size = New System.Drawing.Size(175, 30)
        Me.PersianDatePickerPaidFrom.TabIndex = 93
        '
        'cmbPaidPeriod
        '
        Me.cmbPaidPeriod.EditValue = "انتخاب بازه زمانی جدید"
        Me.cmbPaidPeriod.Location = New System.Drawing.Point(-41, 323)
        Me.cmbPaidPeriod.Name = "cmbPaidPeriod"
        Me.cmbPaidPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaidPeriod.Properties.DropDownRows = 8
        Me.cmbPaidPeriod.Properties.Items.AddRange(New Object() {"امروز", "دیروز", "هفته جاری", "هفته گذشته", "ماه جاری", "ماه گذشته", "سال", "انتخاب بازه زمانی جدید"})
        Me.cmbPaidPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaidPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPaidPeriod.Size = New System.Drawing.Size(175, 20)
        Me.cmbPaidPeriod.StyleController = Me.LayoutControl1
        Me.cmbPaidPeriod.TabIndex = 93
        '
        'cmbGroup
        '
        Me.cmbGroup.Location = New System.Drawing.Point(-41, 87)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroup.Properties.Sorted = True
        Me.cmbGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroup.Size = New System.Drawing.Size(175, 20)
        Me.cmbGroup.StyleController = Me.LayoutControl1
        Me.cmbGroup.TabIndex = 93
        '
        'cmbTopGroup
        '
        Me.cmbTopGroup.Location = New System.Drawing.Point(-41, 63)
        Me.cmbTopGroup.Name = "cmbTopGroup"
        Me.cmbTopGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTopGroup.Properties.Sorted = True
        Me.cmbTopGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTopGroup.Size = New System.Drawing.Size(175, 20)
        Me.cmbTopGroup.StyleController = Me.LayoutControl1
        Me.cmbTopGroup.TabIndex = 93
        '
        'cmbPayStatus
        '
        Me.cmbPayStatus.EditValue = CType(4, Byte)
        Me.cmbPayStatus.Location = New System.Drawing.Point(-41, 299)
        Me.cmbPayStatus.Name = "cmbPayStatus"
        Me.cmbPayStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تسویه شده", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تسویه نشده", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تسویه جزیی", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("در انتظار پرداخت", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ابطال شده", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تسویه شده با اضافه پرداخت", CType(7, Byte), -1)})
        Me.cmbPayStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPayStatus.Size = New System.Drawing.Size(175, 20)
        Me.cmbPayStatus.StyleController = Me.LayoutControl1
        Me.cmbPayStatus.TabIndex = 94
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(-41, 111)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 22)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(175, 28)
        Me.PersonSelector1.TabIndex = 95
        Me.PersonSelector1.WithUnknown = False
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(-41, 584)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(274, 38)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 85
        Me.btnList.Text = "اعمال"
        '
        'PersianDatePickerTo
        '
        Me.PersianDatePickerTo.EnterMoveNextControl = False
        Me.PersianDatePickerTo.LoadEmpty = False
        Me.PersianDatePickerTo.Location = New System.Drawing.Point(-41, 265)
        Me.PersianDatePickerTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerTo.Name = "PersianDatePickerTo"
        Me.PersianDatePickerTo.ReadOnly = False
        Me.PersianDatePickerTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTo.Serial = "fa-IR"
        Me.PersianDatePickerTo.Size = New System.Drawing.Size(175, 30)
        Me.PersianDatePickerTo.TabIndex = 64
        '
        'PersianDatePickerFrom
        '
        Me.PersianDatePickerFrom.EnterMoveNextControl = False
        Me.PersianDatePickerFrom.LoadEmpty = False
        Me.PersianDatePickerFrom.Location = New System.Drawing.Point(-41, 231)
        Me.PersianDatePickerFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerFrom.Name = "PersianDatePickerFrom"
        Me.PersianDatePickerFrom.ReadOnly = False
        Me.PersianDatePickerFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFrom.Serial = "fa-IR"
        Me.PersianDatePickerFrom.Size = New System.Drawing.Size(175, 30)
        Me.PersianDatePickerFrom.TabIndex = 64
        '
        'cmbPeriod
        '
        Me.cmbPeriod.EditValue = "انتخاب بازه زمانی جدید"
        Me.cmbPeriod.Location = New System.Drawing.Point(-41, 207)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPeriod.Properties.DropDownRows = 8
        Me.cmbPeriod.Properties.Items.AddRange(New Object() {"امروز", "دیروز", "هفته جاری", "هفته گذشته", "ماه جاری", "ماه گذشته", "سال", "انتخاب بازه زمانی جدید"})
        Me.cmbPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPeriod.Size = New System.Drawing.Size(175, 20)
        Me.cmbPeriod.StyleController = Me.LayoutControl1
        Me.cmbPeriod.TabIndex = 29
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(-41, 678)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(274, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.lciFromDate, Me.lciToDate, Me.LayoutControlItem11, Me.EmptySpaceItem4, Me.LayoutControlItem22, Me.LayoutControlItem15, Me.lciTopGroup, Me.lciGroup, Me.lciPaidPeriod, Me.lciPaidFrom, Me.lciPaidTo, Me.LayoutControlItem2, Me.lciCheckChequeDate, Me.lciChequeDateType, Me.LayoutControlItem4, Me.lciUnitsGroup, Me.lciAggregateType, Me.LayoutControlItem1, Me.lciGroupPerPerson, Me.LayoutControlItem5, Me.LayoutControlItem7})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(-48, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(288, 723)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem6.Control = Me.cmbPeriod
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 200)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(278, 24)
        Me.LayoutControlItem6.Text = "بازه زمانی تسویه"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciFromDate
        '
        Me.lciFromDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciFromDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciFromDate.Control = Me.PersianDatePickerFrom
        Me.lciFromDate.Location = New System.Drawing.Point(0, 224)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(278, 34)
        Me.lciFromDate.Text = "از تاریخ"
        Me.lciFromDate.TextSize = New System.Drawing.Size(96, 13)
        Me.lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciToDate
        '
        Me.lciToDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciToDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciToDate.Control = Me.PersianDatePickerTo
        Me.lciToDate.Location = New System.Drawing.Point(0, 258)
        Me.lciToDate.Name = "lciToDate"
        Me.lciToDate.Size = New System.Drawing.Size(278, 34)
        Me.lciToDate.Text = "تا تاریخ"
        Me.lciToDate.TextSize = New System.Drawing.Size(96, 13)
        Me.lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnList
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 577)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(278, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 661)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(278, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem22.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem22.Control = Me.PersonSelector1
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem22.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(74, 32)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(278, 32)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.Text = "شخص"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(96, 21)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.cmbPayStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 292)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(278, 24)
        Me.LayoutControlItem15.Text = "وضعیت تسویه"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciTopGroup
        '
        Me.lciTopGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTopGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTopGroup.Control = Me.cmbTopGroup
        Me.lciTopGroup.Location = New System.Drawing.Point(0, 56)
        Me.lciTopGroup.Name = "lciTopGroup"
        Me.lciTopGroup.Size = New System.Drawing.Size(278, 24)
        Me.lciTopGroup.Text = "گروه کاربری والد"
        Me.lciTopGroup.TextSize = New System.Drawing.Size(96, 13)
        Me.lciTopGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciGroup
        '
        Me.lciGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciGroup.Control = Me.cmbGroup
        Me.lciGroup.Location = New System.Drawing.Point(0, 80)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(278, 24)
        Me.lciGroup.Text = "گروه کاربری"
        Me.lciGroup.TextSize = New System.Drawing.Size(96, 13)
        Me.lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPaidPeriod
        '
        Me.lciPaidPeriod.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidPeriod.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidPeriod.Control = Me.cmbPaidPeriod
        Me.lciPaidPeriod.Location = New System.Drawing.Point(0, 316)
        Me.lciPaidPeriod.Name = "lciPaidPeriod"
        Me.lciPaidPeriod.Size = New System.Drawing.Size(278, 24)
        Me.lciPaidPeriod.Text = "بازه زمانی پرداخت"
        Me.lciPaidPeriod.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciPaidFrom
        '
        Me.lciPaidFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidFrom.Control = Me.PersianDatePickerPaidFrom
        Me.lciPaidFrom.Location = New System.Drawing.Point(0, 340)
        Me.lciPaidFrom.Name = "lciPaidFrom"
        Me.lciPaidFrom.Size = New System.Drawing.Size(278, 34)
        Me.lciPaidFrom.Text = "از تاریخ"
        Me.lciPaidFrom.TextSize = New System.Drawing.Size(96, 13)
        Me.lciPaidFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciPaidTo
        '
        Me.lciPaidTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPaidTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPaidTo.Control = Me.PersianDatePickerPaidTo
        Me.lciPaidTo.Location = New System.Drawing.Point(0, 374)
        Me.lciPaidTo.Name = "lciPaidTo"
        Me.lciPaidTo.Size = New System.Drawing.Size(278, 34)
        Me.lciPaidTo.Text = "تا تاریخ"
        Me.lciPaidTo.TextSize = New System.Drawing.Size(96, 13)
        Me.lciPaidTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 671)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(278, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckChequeDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(0, 408)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(278, 28)
        Me.lciCheckChequeDate.Text = "لحاظ سررسید چک"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciChequeDateType.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Enabled = False
        Me.lciChequeDateType.Location = New System.Drawing.Point(0, 436)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 70)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(100, 70)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(278, 70)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "نوع تاریخ چک"
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.MultiUnitSelector1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 136)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(278, 32)
        Me.LayoutControlItem4.Text = "واحد ملک"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(96, 21)
        '
        'lciUnitsGroup
        '
        Me.lciUnitsGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciUnitsGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciUnitsGroup.Control = Me.GroupSelector1
        Me.lciUnitsGroup.Location = New System.Drawing.Point(0, 168)
        Me.lciUnitsGroup.Name = "lciUnitsGroup"
        Me.lciUnitsGroup.Size = New System.Drawing.Size(278, 32)
        Me.lciUnitsGroup.Text = "گروه کاربری"
        Me.lciUnitsGroup.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciAggregateType
        '
        Me.lciAggregateType.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAggregateType.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAggregateType.Control = Me.cmbAggregateType
        Me.lciAggregateType.Location = New System.Drawing.Point(0, 506)
        Me.lciAggregateType.Name = "lciAggregateType"
        Me.lciAggregateType.Size = New System.Drawing.Size(278, 24)
        Me.lciAggregateType.Text = "گروه بندی مجموع"
        Me.lciAggregateType.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.cmbSortType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 553)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(278, 24)
        Me.LayoutControlItem1.Text = "مرتب سازی بر اساس"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciGroupPerPerson
        '
        Me.lciGroupPerPerson.Control = Me.chkGroupPerPerson
        Me.lciGroupPerPerson.Location = New System.Drawing.Point(0, 530)
        Me.lciGroupPerPerson.Name = "lciGroupPerPerson"
        Me.lciGroupPerPerson.Size = New System.Drawing.Size(278, 23)
        Me.lciGroupPerPerson.Text = "گروه بندی"
        Me.lciGroupPerPerson.TextSize = New System.Drawing.Size(96, 13)
        Me.lciGroupPerPerson.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.MultiDuesKindSelector1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(0, 56)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(100, 56)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(278, 56)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "انواع حق عضویت"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(96, 21)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 619)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(278, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'grdResult
        '
        Me.grdResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از ویرایش"
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Hint = "پایان ویرایش"
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "رکوردهای بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "رکوردهای قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(0, 0)
        Me.grdResult.MainView = Me.grdviewDues
        Me.grdResult.Name = "GridControl1"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditDueFor})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(707, 458)
        Me.grdResult.TabIndex = 13
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDues})
        '
        'grdviewDues
        '
        Me.grdviewDues.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDuesDate, Me.colAmount, Me.colUnitName, Me.colDueKindAsText, Me.colPaidAmount, Me.colRemainigAmount, Me.colComment, Me.colPersonID, Me.colID, Me.colAdditionalTitle, Me.colDuesKindId, Me.colUnitIdnew, Me.colDuesTypeId, Me.colPersonName, Me.colPaidDate})
        Me.grdviewDues.GridControl = Me.grdResult
        Me.grdviewDues.GroupPanelText = "گروهبندی بر اساس هر ستون، ستون مودر نظر را به این قسمت بکشید"
        Me.grdviewDues.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Nothing, "جمع مبالغ"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", Nothing, "جمع مبالغ پرداختی"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainAmount", Nothing, "جمع مانده")})
        Me.grdviewDues.Name = "grdviewDues"
        Me.grdviewDues.OptionsFind.AlwaysVisible = True
        Me.grdviewDues.OptionsFind.FindNullPrompt = "متن مورد نظر را وارد کنید..."
        Me.grdviewDues.OptionsFind.ShowCloseButton = False
        Me.grdviewDues.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDues.OptionsSelection.MultiSelect = True
        Me.grdviewDues.OptionsView.ColumnAutoWidth = False
        Me.grdviewDues.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDues.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDues.OptionsView.RowAutoHeight = True
        Me.grdviewDues.OptionsView.ShowFooter = True
        Me.grdviewDues.OptionsView.ShowGroupPanel = False
        '
        'colDuesDate
        '
        Me.colDuesDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.Caption = "تاریخ"
        Me.colDuesDate.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDuesDate.FieldName = "DuesDate"
        Me.colDuesDate.MaxWidth = 84
        Me.colDuesDate.MinWidth = 84
        Me.colDuesDate.Name = "colDuesDate"
        Me.colDuesDate.OptionsColumn.AllowEdit = False
        Me.colDuesDate.OptionsColumn.AllowFocus = False
        Me.colDuesDate.OptionsColumn.ReadOnly = True
        Me.colDuesDate.Visible = True
        Me.colDuesDate.VisibleIndex = 0
        Me.colDuesDate.Width = 84
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مقدار وجه"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 200
        Me.colAmount.MinWidth = 80
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 5
        Me.colAmount.Width = 81
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colUnitName.FieldName = "UnitFullName"
        Me.colUnitName.MaxWidth = 60
        Me.colUnitName.MinWidth = 60
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        Me.colUnitName.Width = 60
        '
        'colDueKindAsText
        '
        Me.colDueKindAsText.AppearanceHeader.Options.UseTextOptions = True
        Me.colDueKindAsText.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDueKindAsText.Caption = "انواع حق عضویت"
        Me.colDueKindAsText.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDueKindAsText.FieldName = "DueKindAsText"
        Me.colDueKindAsText.MaxWidth = 200
        Me.colDueKindAsText.MinWidth = 80
        Me.colDueKindAsText.Name = "colDueKindAsText"
        Me.colDueKindAsText.OptionsColumn.AllowEdit = False
        Me.colDueKindAsText.OptionsColumn.AllowFocus = False
        Me.colDueKindAsText.OptionsColumn.ReadOnly = True
        Me.colDueKindAsText.Visible = True
        Me.colDueKindAsText.VisibleIndex = 3
        Me.colDueKindAsText.Width = 86
        '
        'colPaidAmount
        '
        Me.colPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaidAmount.Caption = "اضافه پرداخت"
        Me.colPaidAmount.DisplayFormat.FormatString = "n0"
        Me.colPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaidAmount.FieldName = "OverPaidAmount"
        Me.colPaidAmount.MaxWidth = 200
        Me.colPaidAmount.MinWidth = 80
        Me.colPaidAmount.Name = "colPaidAmount"
        Me.colPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPaidAmount.OptionsColumn.ReadOnly = True
        Me.colPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OverPaidAmount", "{0:n0}")})
        Me.colPaidAmount.Visible = True
        Me.colPaidAmount.VisibleIndex = 6
        Me.colPaidAmount.Width = 81
        '
        'colRemainigAmount
        '
        Me.colRemainigAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainigAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainigAmount.Caption = "مانده"
        Me.colRemainigAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainigAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainigAmount.FieldName = "RemainAmount"
        Me.colRemainigAmount.MaxWidth = 200
        Me.colRemainigAmount.MinWidth = 80
        Me.colRemainigAmount.Name = "colRemainigAmount"
        Me.colRemainigAmount.OptionsColumn.AllowEdit = False
        Me.colRemainigAmount.OptionsColumn.AllowFocus = False
        Me.colRemainigAmount.OptionsColumn.ReadOnly = True
        Me.colRemainigAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainAmount", "{0:n0}")})
        Me.colRemainigAmount.Visible = True
        Me.colRemainigAmount.VisibleIndex = 7
        Me.colRemainigAmount.Width = 81
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "شرح"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 200
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 9
        Me.colComment.Width = 76
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "صادر شده برای"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditDueFor
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemSearchLookUpEditDueFor
        '
        Me.RepositoryItemSearchLookUpEditDueFor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditDueFor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditDueFor.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditDueFor.Name = "RepositoryItemSearchLookUpEditDueFor"
        Me.RepositoryItemSearchLookUpEditDueFor.NullText = ""
        Me.RepositoryItemSearchLookUpEditDueFor.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditDueFor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.Caption = "شناسه"
        Me.colID.FieldName = "ID"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colID.Width = 40
        '
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.Caption = "عنوان"
        Me.colAdditionalTitle.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colAdditionalTitle.FieldName = "AdditionalTitle"
        Me.colAdditionalTitle.MinWidth = 100
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.OptionsColumn.AllowEdit = False
        Me.colAdditionalTitle.OptionsColumn.AllowFocus = False
        Me.colAdditionalTitle.OptionsColumn.ReadOnly = True
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 4
        Me.colAdditionalTitle.Width = 100
        '
        'colDuesKindId
        '
        Me.colDuesKindId.Caption = "DuesKindId"
        Me.colDuesKindId.FieldName = "DuesKindId"
        Me.colDuesKindId.Name = "colDuesKindId"
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.Caption = "UnitIdNew"
        Me.colUnitIdnew.FieldName = "UnitIdNew"
        Me.colUnitIdnew.Name = "colUnitIdnew"
        '
        'colDuesTypeId
        '
        Me.colDuesTypeId.Caption = "DuesTypeId"
        Me.colDuesTypeId.FieldName = "DuesTypeId"
        Me.colDuesTypeId.Name = "colDuesTypeId"
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "صادر شده برای"
        Me.colPersonName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPersonName.FieldName = "PersonNames"
        Me.colPersonName.MinWidth = 100
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 100
        '
        'colPaidDate
        '
        Me.colPaidDate.Caption = "تاریخ وصول"
        Me.colPaidDate.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPaidDate.FieldName = "PaidDate"
        Me.colPaidDate.MaxWidth = 84
        Me.colPaidDate.MinWidth = 84
        Me.colPaidDate.Name = "colPaidDate"
        Me.colPaidDate.OptionsColumn.AllowEdit = False
        Me.colPaidDate.OptionsColumn.AllowFocus = False
        Me.colPaidDate.OptionsColumn.ReadOnly = True
        Me.colPaidDate.Visible = True
        Me.colPaidDate.VisibleIndex = 8
        Me.colPaidDate.Width = 84
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(195, 274)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Center
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.Size = New System.Drawing.Size(259, 40)
        Me.FlyoutPanel2.TabIndex = 92
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
        Me.lblMessageParentIsSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessageParentIsSelected.Appearance.Options.UseFont = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseForeColor = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseTextOptions = True
        Me.lblMessageParentIsSelected.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessageParentIsSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessageParentIsSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessageParentIsSelected.Location = New System.Drawing.Point(0, 0)
        Me.lblMessageParentIsSelected.Name = "lblMessageParentIsSelected"
        Me.lblMessageParentIsSelected.Size = New System.Drawing.Size(259, 40)
        Me.lblMessageParentIsSelected.TabIndex = 1
        Me.lblMessageParentIsSelected.Text = "دقت کنید که حداکثر تعداد شخص 10 شخص می باشد"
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
        Me.SplitContainerControl1.Size = New System.Drawing.Size(952, 458)
        Me.SplitContainerControl1.SplitterPosition = 240
        Me.SplitContainerControl1.TabIndex = 93
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "نامه.xlsx"
        Me.SaveFileDialog1.Filter = "Excel File|*.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "اکسل"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(952, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 458)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(952, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 458)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(952, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 458)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptDues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 458)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(610, 450)
        Me.Name = "rptDues"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش حق اشتراک"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkGroupPerPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSortType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAggregateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaidPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTopGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTopGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPaidTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUnitsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAggregateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupPerPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
