<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAssets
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAssets))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnAssetSerials = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintAssetAndHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChange = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenuChange = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.btnConsum = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLend = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReturn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThrowAway = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSell = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRepair = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnAddAsset = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSerials = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnDevideCostByUsage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevideCostByParameter = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.btnDeleteHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAssetHistory = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAssetHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssetHistoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHistoryCountAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetserialID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAssets = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetTypeGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetTypeTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colCountAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colIsFund = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colStockThresholdAlarm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroupHistory = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciChange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSerials = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PopupMenuChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssetHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAssetHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroupHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSerials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnAssetSerials)
        Me.LayoutControl1.Controls.Add(Me.btnEditHistory)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnPrintAssetAndHistory)
        Me.LayoutControl1.Controls.Add(Me.btnChange)
        Me.LayoutControl1.Controls.Add(Me.btnDeleteHistory)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdAssetHistory)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.grdAssets)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(136, 240, 463, 401)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1153, 534)
        Me.LayoutControl1.TabIndex = 31
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnAssetSerials
        '
        Me.btnAssetSerials.Appearance.Options.UseTextOptions = True
        Me.btnAssetSerials.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAssetSerials.Image = CType(resources.GetObject("btnAssetSerials.Image"), System.Drawing.Image)
        Me.btnAssetSerials.Location = New System.Drawing.Point(700, 311)
        Me.btnAssetSerials.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAssetSerials.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnAssetSerials.Name = "btnAssetSerials"
        Me.btnAssetSerials.Size = New System.Drawing.Size(236, 26)
        Me.btnAssetSerials.StyleController = Me.LayoutControl1
        Me.btnAssetSerials.TabIndex = 94
        Me.btnAssetSerials.Text = "عملیات روی سریال ها"
        '
        'btnEditHistory
        '
        Me.btnEditHistory.Appearance.Options.UseTextOptions = True
        Me.btnEditHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditHistory.Image = CType(resources.GetObject("btnEditHistory.Image"), System.Drawing.Image)
        Me.btnEditHistory.Location = New System.Drawing.Point(8, 392)
        Me.btnEditHistory.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEditHistory.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEditHistory.Name = "btnEditHistory"
        Me.btnEditHistory.Size = New System.Drawing.Size(104, 26)
        Me.btnEditHistory.StyleController = Me.LayoutControl1
        Me.btnEditHistory.TabIndex = 96
        Me.btnEditHistory.Text = "ویرایش"
        '
        'btnEdit
        '
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(1060, 311)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(88, 26)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 95
        Me.btnEdit.Text = "ویرایش"
        '
        'btnPrintAssetAndHistory
        '
        Me.btnPrintAssetAndHistory.Appearance.Options.UseTextOptions = True
        Me.btnPrintAssetAndHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintAssetAndHistory.Image = CType(resources.GetObject("btnPrintAssetAndHistory.Image"), System.Drawing.Image)
        Me.btnPrintAssetAndHistory.Location = New System.Drawing.Point(500, 311)
        Me.btnPrintAssetAndHistory.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintAssetAndHistory.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnPrintAssetAndHistory.Name = "btnPrintAssetAndHistory"
        Me.btnPrintAssetAndHistory.Size = New System.Drawing.Size(196, 26)
        Me.btnPrintAssetAndHistory.StyleController = Me.LayoutControl1
        Me.btnPrintAssetAndHistory.TabIndex = 93
        Me.btnPrintAssetAndHistory.Text = "چاپ خلاصه تغييرات ثبت شده روي آيتم منتخب"
        '
        'btnChange
        '
        Me.btnChange.Appearance.Options.UseTextOptions = True
        Me.btnChange.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChange.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.btnChange.DropDownControl = Me.PopupMenuChange
        Me.btnChange.Image = CType(resources.GetObject("btnChange.Image"), System.Drawing.Image)
        Me.btnChange.Location = New System.Drawing.Point(940, 311)
        Me.btnChange.MenuManager = Me.BarManager1
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(116, 26)
        Me.btnChange.StyleController = Me.LayoutControl1
        Me.btnChange.TabIndex = 71
        Me.btnChange.Text = "نوع عملیات"
        '
        'PopupMenuChange
        '
        Me.PopupMenuChange.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.btnConsum), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLend), New DevExpress.XtraBars.LinkPersistInfo(Me.btnReturn), New DevExpress.XtraBars.LinkPersistInfo(Me.btnThrowAway), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSell), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRepair)})
        Me.PopupMenuChange.Manager = Me.BarManager1
        Me.PopupMenuChange.Name = "PopupMenuChange"
        '
        'btnAdd
        '
        Me.btnAdd.Caption = "افزودن"
        Me.btnAdd.Id = 6
        Me.btnAdd.Name = "btnAdd"
        '
        'btnConsum
        '
        Me.btnConsum.Caption = "مصرف"
        Me.btnConsum.Id = 12
        Me.btnConsum.Name = "btnConsum"
        '
        'btnLend
        '
        Me.btnLend.Caption = "اعطاء"
        Me.btnLend.Id = 13
        Me.btnLend.Name = "btnLend"
        '
        'btnReturn
        '
        Me.btnReturn.Caption = "برگشت"
        Me.btnReturn.Id = 14
        Me.btnReturn.Name = "btnReturn"
        '
        'btnThrowAway
        '
        Me.btnThrowAway.Caption = "حذف آيتم"
        Me.btnThrowAway.Id = 15
        Me.btnThrowAway.Name = "btnThrowAway"
        '
        'btnSell
        '
        Me.btnSell.Caption = "فروش"
        Me.btnSell.Id = 16
        Me.btnSell.Name = "btnSell"
        '
        'btnRepair
        '
        Me.btnRepair.Caption = "تعمير"
        Me.btnRepair.Id = 17
        Me.btnRepair.Name = "btnRepair"
        '
        'BarManager1
        '
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAddAsset, Me.btnSearch, Me.btnPrint, Me.btnSerials, Me.btnAdd, Me.btnDevideCostByUsage, Me.btnDevideCostByParameter, Me.btnConsum, Me.btnLend, Me.btnReturn, Me.btnThrowAway, Me.btnSell, Me.btnRepair})
        Me.BarManager1.MaxItemId = 18
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemToggleSwitch1})
        Me.BarManager1.RightToLeft = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAddAsset, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSearch, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSerials, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnAddAsset
        '
        Me.btnAddAsset.Caption = "اختصاص اقلام به شخص یا محل "
        Me.btnAddAsset.Id = 0
        Me.btnAddAsset.ImageOptions.Image = CType(resources.GetObject("btnAddAsset.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddAsset.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N))
        Me.btnAddAsset.Name = "btnAddAsset"
        '
        'btnSearch
        '
        Me.btnSearch.Caption = "جستجو و گزارش گیری"
        Me.btnSearch.Id = 1
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R))
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnSerials
        '
        Me.btnSerials.Caption = "سریال های مرتبط به این نقلات"
        Me.btnSerials.Id = 3
        Me.btnSerials.ImageOptions.Image = CType(resources.GetObject("btnSerials.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerials.Name = "btnSerials"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "چاپ"
        Me.btnPrint.Id = 2
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.btnPrint.Name = "btnPrint"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1153, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 581)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1153, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 534)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1153, 47)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 534)
        '
        'btnDevideCostByUsage
        '
        Me.btnDevideCostByUsage.Caption = "تخصيص درصدي تکليک [تنظيم شده بصورت پيشفرض] "
        Me.btnDevideCostByUsage.Id = 7
        Me.btnDevideCostByUsage.Name = "btnDevideCostByUsage"
        '
        'btnDevideCostByParameter
        '
        Me.btnDevideCostByParameter.Caption = "تخصيص بعد بعد بر مبنا تاريخ مصرف مجاز تنظيم شده بصورت پيشرفته "
        Me.btnDevideCostByParameter.Id = 8
        Me.btnDevideCostByParameter.Name = "btnDevideCostByParameter"
        '
        'RepositoryItemToggleSwitch1
        '
        Me.RepositoryItemToggleSwitch1.AutoHeight = False
        Me.RepositoryItemToggleSwitch1.Name = "RepositoryItemToggleSwitch1"
        Me.RepositoryItemToggleSwitch1.OffText = "اطلاعات پایه"
        Me.RepositoryItemToggleSwitch1.OnText = "فراخوانی3"
        '
        'btnDeleteHistory
        '
        Me.btnDeleteHistory.Appearance.Options.UseTextOptions = True
        Me.btnDeleteHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteHistory.Image = CType(resources.GetObject("btnDeleteHistory.Image"), System.Drawing.Image)
        Me.btnDeleteHistory.Location = New System.Drawing.Point(8, 362)
        Me.btnDeleteHistory.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDeleteHistory.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDeleteHistory.Name = "btnDeleteHistory"
        Me.btnDeleteHistory.Size = New System.Drawing.Size(104, 26)
        Me.btnDeleteHistory.StyleController = Me.LayoutControl1
        Me.btnDeleteHistory.TabIndex = 70
        Me.btnDeleteHistory.Text = "حذف"
        Me.btnDeleteHistory.ToolTip = "حذف تغييرات انجام شده بر روي دارايي (افزودن، کمخرجي، قرضداره و يا حذف آيتم)"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 491)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(137, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 36
        Me.btnClose.Text = "بستن"
        '
        'grdAssetHistory
        '
        Me.grdAssetHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح اطلاعات"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخيره"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.First.Hint = "اولين رکورد"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Last.Hint = "آخرين رکورد"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدي"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدي"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلي"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلي"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdAssetHistory.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdAssetHistory.EmbeddedNavigator.TextStringFormat = "رکورد شماره {0} از {1}"
        Me.grdAssetHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdAssetHistory.Location = New System.Drawing.Point(116, 362)
        Me.grdAssetHistory.MainView = Me.grdviewAssetHistory
        Me.grdAssetHistory.Name = "grdAssetHistory"
        Me.grdAssetHistory.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdAssetHistory.Size = New System.Drawing.Size(1029, 122)
        Me.grdAssetHistory.TabIndex = 32
        Me.grdAssetHistory.UseEmbeddedNavigator = True
        Me.grdAssetHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAssetHistory})
        '
        'grdviewAssetHistory
        '
        Me.grdviewAssetHistory.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewAssetHistory.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewAssetHistory.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.Appearance.Row.Options.UseTextOptions = True
        Me.grdviewAssetHistory.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssetHistory.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewAssetHistory.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewAssetHistory.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.grdviewAssetHistory.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewAssetHistory.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewAssetHistory.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetHistory.AppearancePrint.Row.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.grdviewAssetHistory.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewAssetHistory.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewAssetHistory.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewAssetHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssetHistoryID, Me.colActionDate, Me.colAction, Me.colHistoryCountAmount, Me.colPersonID, Me.colCostID, Me.colAssetserialID})
        Me.grdviewAssetHistory.GridControl = Me.grdAssetHistory
        Me.grdviewAssetHistory.GroupPanelText = "گروه بندي بر مبناي ستون دلخواه در اين محل رها گردد"
        Me.grdviewAssetHistory.Name = "grdviewAssetHistory"
        Me.grdviewAssetHistory.OptionsFind.ShowCloseButton = False
        Me.grdviewAssetHistory.OptionsPrint.PrintFilterInfo = True
        Me.grdviewAssetHistory.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewAssetHistory.OptionsSelection.MultiSelect = True
        Me.grdviewAssetHistory.OptionsView.ColumnAutoWidth = False
        Me.grdviewAssetHistory.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewAssetHistory.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewAssetHistory.OptionsView.RowAutoHeight = True
        Me.grdviewAssetHistory.OptionsView.ShowGroupPanel = False
        Me.grdviewAssetHistory.OptionsView.ShowIndicator = False
        Me.grdviewAssetHistory.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colActionDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAssetHistoryID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colAssetHistoryID
        '
        Me.colAssetHistoryID.FieldName = "Id"
        Me.colAssetHistoryID.Name = "colAssetHistoryID"
        '
        'colActionDate
        '
        Me.colActionDate.AppearanceCell.Options.UseTextOptions = True
        Me.colActionDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colActionDate.Caption = "تاريخ عمليات"
        Me.colActionDate.FieldName = "ActionDateIranianString"
        Me.colActionDate.MaxWidth = 80
        Me.colActionDate.MinWidth = 80
        Me.colActionDate.Name = "colActionDate"
        Me.colActionDate.OptionsColumn.AllowEdit = False
        Me.colActionDate.OptionsColumn.AllowFocus = False
        Me.colActionDate.OptionsColumn.FixedWidth = True
        Me.colActionDate.OptionsColumn.ReadOnly = True
        Me.colActionDate.Visible = True
        Me.colActionDate.VisibleIndex = 0
        Me.colActionDate.Width = 80
        '
        'colAction
        '
        Me.colAction.AppearanceCell.Options.UseTextOptions = True
        Me.colAction.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAction.Caption = "عمليات"
        Me.colAction.FieldName = "Action"
        Me.colAction.Name = "colAction"
        Me.colAction.OptionsColumn.AllowEdit = False
        Me.colAction.OptionsColumn.AllowFocus = False
        Me.colAction.OptionsColumn.FixedWidth = True
        Me.colAction.OptionsColumn.ReadOnly = True
        Me.colAction.Visible = True
        Me.colAction.VisibleIndex = 1
        Me.colAction.Width = 150
        '
        'colHistoryCountAmount
        '
        Me.colHistoryCountAmount.Caption = "تعداد"
        Me.colHistoryCountAmount.FieldName = "CountAmount"
        Me.colHistoryCountAmount.Name = "colHistoryCountAmount"
        Me.colHistoryCountAmount.OptionsColumn.AllowEdit = False
        Me.colHistoryCountAmount.OptionsColumn.AllowFocus = False
        Me.colHistoryCountAmount.OptionsColumn.ReadOnly = True
        Me.colHistoryCountAmount.Visible = True
        Me.colHistoryCountAmount.VisibleIndex = 2
        Me.colHistoryCountAmount.Width = 165
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.Caption = "افرادحقيقي يا حقوقي"
        Me.colPersonID.FieldName = "PersonTitle"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        Me.colPersonID.Visible = True
        Me.colPersonID.VisibleIndex = 3
        Me.colPersonID.Width = 84
        '
        'colCostID
        '
        Me.colCostID.AppearanceCell.Options.UseTextOptions = True
        Me.colCostID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCostID.Caption = "شرح تصميم"
        Me.colCostID.FieldName = "CostTitle"
        Me.colCostID.Name = "colCostID"
        Me.colCostID.OptionsColumn.AllowEdit = False
        Me.colCostID.OptionsColumn.AllowFocus = False
        Me.colCostID.OptionsColumn.ReadOnly = True
        Me.colCostID.Visible = True
        Me.colCostID.VisibleIndex = 4
        Me.colCostID.Width = 120
        '
        'colAssetserialID
        '
        Me.colAssetserialID.Caption = "سريال واحد"
        Me.colAssetserialID.FieldName = "AssetSerialNumber"
        Me.colAssetserialID.Name = "colAssetserialID"
        Me.colAssetserialID.OptionsColumn.AllowEdit = False
        Me.colAssetserialID.OptionsColumn.AllowFocus = False
        Me.colAssetserialID.OptionsColumn.ReadOnly = True
        Me.colAssetserialID.Visible = True
        Me.colAssetserialID.VisibleIndex = 5
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(5, 311)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(106, 26)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.ToolTip = "حذف سند محل۰؟۰؟ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "؟۰؟۰؟موارد زير از این سند ش" &
    "ما حذف خواهد شد"
        '
        'grdAssets
        '
        Me.grdAssets.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdAssets.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdAssets.EmbeddedNavigator.TextStringFormat = "رکورد شماره {0} از {1}"
        Me.grdAssets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdAssets.Location = New System.Drawing.Point(5, 5)
        Me.grdAssets.MainView = Me.grdviewAssets
        Me.grdAssets.Name = "grdAssets"
        Me.grdAssets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemCheckEdit1})
        Me.grdAssets.Size = New System.Drawing.Size(1143, 302)
        Me.grdAssets.TabIndex = 0
        Me.grdAssets.UseEmbeddedNavigator = True
        Me.grdAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAssets})
        '
        'grdviewAssets
        '
        Me.grdviewAssets.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewAssets.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.grdviewAssets.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.Row.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewAssets.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colAssetTypeID, Me.colTopGroup, Me.colAssetTypeGroup, Me.colAssetTypeTitle, Me.colGroupId, Me.colCountAmount, Me.colDescription, Me.colIsFund, Me.colStockThresholdAlarm})
        Me.grdviewAssets.GridControl = Me.grdAssets
        Me.grdviewAssets.GroupPanelText = "گروه بندي بر مبناي ستون دلخواه در اين محل رها گردد"
        Me.grdviewAssets.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CountAmount", Me.colCountAmount, "")})
        Me.grdviewAssets.Name = "grdviewAssets"
        Me.grdviewAssets.OptionsFind.AlwaysVisible = True
        Me.grdviewAssets.OptionsFind.FindNullPrompt = "جستجوی۰؟۰"
        Me.grdviewAssets.OptionsFind.ShowCloseButton = False
        Me.grdviewAssets.OptionsPrint.PrintFilterInfo = True
        Me.grdviewAssets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewAssets.OptionsView.ColumnAutoWidth = False
        Me.grdviewAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewAssets.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewAssets.OptionsView.RowAutoHeight = True
        Me.grdviewAssets.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.AppearanceHeader.Options.UseTextOptions = True
        Me.colId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colId.Caption = "شماره"
        Me.colId.FieldName = "Id"
        Me.colId.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colId.MinWidth = 40
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 40
        '
        'colAssetTypeID
        '
        Me.colAssetTypeID.Caption = "Id"
        Me.colAssetTypeID.FieldName = "AssetTypeId"
        Me.colAssetTypeID.Name = "colAssetTypeID"
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "سرفصل"
        Me.colTopGroup.FieldName = "TopGroupTitle"
        Me.colTopGroup.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colTopGroup.MaxWidth = 200
        Me.colTopGroup.MinWidth = 60
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 1
        Me.colTopGroup.Width = 80
        '
        'colAssetTypeGroup
        '
        Me.colAssetTypeGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colAssetTypeGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAssetTypeGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetTypeGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetTypeGroup.Caption = "گروه"
        Me.colAssetTypeGroup.FieldName = "GroupTitle"
        Me.colAssetTypeGroup.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colAssetTypeGroup.MaxWidth = 200
        Me.colAssetTypeGroup.MinWidth = 60
        Me.colAssetTypeGroup.Name = "colAssetTypeGroup"
        Me.colAssetTypeGroup.OptionsColumn.AllowEdit = False
        Me.colAssetTypeGroup.OptionsColumn.ReadOnly = True
        Me.colAssetTypeGroup.Visible = True
        Me.colAssetTypeGroup.VisibleIndex = 2
        Me.colAssetTypeGroup.Width = 62
        '
        'colAssetTypeTitle
        '
        Me.colAssetTypeTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colAssetTypeTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAssetTypeTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetTypeTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetTypeTitle.Caption = "اقلام"
        Me.colAssetTypeTitle.FieldName = "AssetTypeTitle"
        Me.colAssetTypeTitle.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colAssetTypeTitle.MinWidth = 70
        Me.colAssetTypeTitle.Name = "colAssetTypeTitle"
        Me.colAssetTypeTitle.OptionsColumn.AllowEdit = False
        Me.colAssetTypeTitle.OptionsColumn.ReadOnly = True
        Me.colAssetTypeTitle.Visible = True
        Me.colAssetTypeTitle.VisibleIndex = 3
        Me.colAssetTypeTitle.Width = 70
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "انبار"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.colGroupId.FieldName = "GroupId"
        Me.colGroupId.MinWidth = 50
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.OptionsColumn.AllowEdit = False
        Me.colGroupId.OptionsColumn.ReadOnly = True
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 5
        Me.colGroupId.Width = 50
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'colCountAmount
        '
        Me.colCountAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCountAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCountAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCountAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCountAmount.Caption = "تعداد"
        Me.colCountAmount.DisplayFormat.FormatString = "n0"
        Me.colCountAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCountAmount.FieldName = "CountAmount"
        Me.colCountAmount.MaxWidth = 150
        Me.colCountAmount.MinWidth = 80
        Me.colCountAmount.Name = "colCountAmount"
        Me.colCountAmount.OptionsColumn.AllowEdit = False
        Me.colCountAmount.OptionsColumn.ReadOnly = True
        Me.colCountAmount.Visible = True
        Me.colCountAmount.VisibleIndex = 4
        Me.colCountAmount.Width = 80
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colDescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDescription.FieldName = "Description"
        Me.colDescription.MinWidth = 200
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 7
        Me.colDescription.Width = 200
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colIsFund
        '
        Me.colIsFund.AppearanceHeader.Options.UseTextOptions = True
        Me.colIsFund.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIsFund.Caption = "قرضداری"
        Me.colIsFund.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colIsFund.FieldName = "IsFund"
        Me.colIsFund.Name = "colIsFund"
        Me.colIsFund.OptionsColumn.AllowEdit = False
        Me.colIsFund.OptionsColumn.ReadOnly = True
        Me.colIsFund.Visible = True
        Me.colIsFund.VisibleIndex = 6
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colStockThresholdAlarm
        '
        Me.colStockThresholdAlarm.AppearanceCell.Options.UseTextOptions = True
        Me.colStockThresholdAlarm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStockThresholdAlarm.AppearanceHeader.Options.UseTextOptions = True
        Me.colStockThresholdAlarm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStockThresholdAlarm.Caption = "هشدار موجودي"
        Me.colStockThresholdAlarm.DisplayFormat.FormatString = "n0"
        Me.colStockThresholdAlarm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStockThresholdAlarm.FieldName = "StockThresholdAlarm"
        Me.colStockThresholdAlarm.MaxWidth = 130
        Me.colStockThresholdAlarm.MinWidth = 130
        Me.colStockThresholdAlarm.Name = "colStockThresholdAlarm"
        Me.colStockThresholdAlarm.OptionsColumn.AllowEdit = False
        Me.colStockThresholdAlarm.OptionsColumn.ReadOnly = True
        Me.colStockThresholdAlarm.Visible = True
        Me.colStockThresholdAlarm.VisibleIndex = 8
        Me.colStockThresholdAlarm.Width = 130
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlGroupHistory, Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.lciChange, Me.lciDelete, Me.LayoutControlItem8, Me.LayoutControlItem2, Me.lciSerials})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1153, 534)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdAssets
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem21"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(1147, 306)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlGroupHistory
        '
        Me.LayoutControlGroupHistory.CustomizationFormText = "سوابق تغييرات دارايي"
        Me.LayoutControlGroupHistory.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem6, Me.EmptySpaceItem3, Me.LayoutControlItem3})
        Me.LayoutControlGroupHistory.Location = New System.Drawing.Point(0, 336)
        Me.LayoutControlGroupHistory.Name = "LayoutControlGroupHistory"
        Me.LayoutControlGroupHistory.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroupHistory.Size = New System.Drawing.Size(1147, 150)
        Me.LayoutControlGroupHistory.Text = "سوابق تغييرات رويداد شونده"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdAssetHistory
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(108, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 170)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1033, 126)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnDeleteHistory
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(108, 30)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 60)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(108, 66)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnEditHistory
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(108, 30)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(110, 306)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(385, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnClose
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 486)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(141, 486)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1006, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciChange
        '
        Me.lciChange.Control = Me.btnChange
        Me.lciChange.Location = New System.Drawing.Point(935, 306)
        Me.lciChange.MaxSize = New System.Drawing.Size(120, 0)
        Me.lciChange.MinSize = New System.Drawing.Size(120, 26)
        Me.lciChange.Name = "lciChange"
        Me.lciChange.Size = New System.Drawing.Size(120, 30)
        Me.lciChange.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChange.TextSize = New System.Drawing.Size(0, 0)
        Me.lciChange.TextVisible = False
        '
        'lciDelete
        '
        Me.lciDelete.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDelete.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDelete.Control = Me.btnDelete
        Me.lciDelete.CustomizationFormText = "LayoutControlItem1"
        Me.lciDelete.Location = New System.Drawing.Point(0, 306)
        Me.lciDelete.MaxSize = New System.Drawing.Size(110, 30)
        Me.lciDelete.MinSize = New System.Drawing.Size(110, 30)
        Me.lciDelete.Name = "lciDelete"
        Me.lciDelete.Size = New System.Drawing.Size(110, 30)
        Me.lciDelete.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDelete.Text = "ازمدارک اضافه شده حذف شود"
        Me.lciDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDelete.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnPrintAssetAndHistory
        Me.LayoutControlItem8.Location = New System.Drawing.Point(495, 306)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(200, 30)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(200, 30)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(200, 30)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(1055, 306)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(92, 30)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(92, 30)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(92, 30)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciSerials
        '
        Me.lciSerials.Control = Me.btnAssetSerials
        Me.lciSerials.Location = New System.Drawing.Point(695, 306)
        Me.lciSerials.MaxSize = New System.Drawing.Size(240, 30)
        Me.lciSerials.MinSize = New System.Drawing.Size(240, 30)
        Me.lciSerials.Name = "lciSerials"
        Me.lciSerials.Size = New System.Drawing.Size(240, 30)
        Me.lciSerials.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSerials.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSerials.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(304, 162)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(440, 40)
        Me.FlyoutPanel1.TabIndex = 88
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(440, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "از بين بردن اقلام"
        '
        'optAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1153, 581)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimumSize = New System.Drawing.Size(750, 354)
        Me.Name = "optAssets"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "جستجويي کلي و گزارش گيري از اقلام"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PopupMenuChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssetHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAssetHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroupHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSerials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssetTypeTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetTypeGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdAssetHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAssetHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHistoryCountAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetHistoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDelete As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroupHistory As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colIsFund As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockThresholdAlarm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnAddAsset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDeleteHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnChange As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents lciChange As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PopupMenuChange As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevideCostByUsage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevideCostByParameter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAssetserialID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents btnPrintAssetAndHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnConsum As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAssetTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnLend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReturn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThrowAway As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSell As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRepair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEditHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnAssetSerials As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciSerials As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents btnSerials As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnSearch As DevExpress.XtraBars.BarButtonItem
End Class
