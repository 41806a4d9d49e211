' The designer code of rptMoshakhkhasatVahedha, which no piece of the form held: its
' InitializeComponent, built from the controls its pieces declare and the way its code uses them.
Partial Class rptMoshakhkhasatVahedha
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.cmbWhatUnits = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmbViewType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnLoadData = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridViewResidents = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewOwnerTenantSimple = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn5 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn6 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn7 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn8 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn9 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn10 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn11 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewColumn12 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.GridViewOwners = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTenants = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn131 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn132 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn133 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn134 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn135 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn136 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn159 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn160 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Group1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbWhatUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbViewType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewResidents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewOwnerTenantSimple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTenants, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1000, 592)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        Me.LayoutControl1.Controls.Add(Me.cmbWhatUnits)
        Me.LayoutControl1.Controls.Add(Me.cmbViewType)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnLoadData)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1000, 592)
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.EmptySpaceItem2, Me.LayoutControlItem8})
        '
        'cmbWhatUnits
        '
        Me.cmbWhatUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbWhatUnits.Properties.Items.AddRange(New Object() {"همه واحدها", "واحدهای دارای ساکن", "واحدهای بدون مالک (فروشی)", "واحدهای خالی", "واحدهای معاف از شارژ", "واحدهای اجاره ای", "واحدهای خالی اجاره ای", "واحدهای بدون مالک (خرید)"})
        Me.cmbWhatUnits.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbWhatUnits.Location = New System.Drawing.Point(652, 10)
        Me.cmbWhatUnits.Name = "cmbWhatUnits"
        Me.cmbWhatUnits.Size = New System.Drawing.Size(208, 26)
        Me.cmbWhatUnits.TabIndex = 1
        Me.cmbWhatUnits.SelectedIndex = 0
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.cmbWhatUnits
        Me.LayoutControlItem1.Location = New System.Drawing.Point(650, 8)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(342, 30)
        Me.LayoutControlItem1.Text = "واحدها"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(120, 16)
        '
        'cmbViewType
        '
        Me.cmbViewType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbViewType.Properties.Items.AddRange(New Object() {"لیست افراد", "لیست واحدها", "کارت واحدها", "لیست مالکین", "لیست مستاجرین"})
        Me.cmbViewType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbViewType.Location = New System.Drawing.Point(302, 10)
        Me.cmbViewType.Name = "cmbViewType"
        Me.cmbViewType.Size = New System.Drawing.Size(208, 26)
        Me.cmbViewType.TabIndex = 2
        Me.cmbViewType.SelectedIndex = 0
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.cmbViewType
        Me.LayoutControlItem2.Location = New System.Drawing.Point(300, 8)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(342, 30)
        Me.LayoutControlItem2.Text = "نوع نمایش"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(120, 16)
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.GroupSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupSelector1.Location = New System.Drawing.Point(10, 10)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.Size = New System.Drawing.Size(150, 28)
        Me.GroupSelector1.TabIndex = 3
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.GroupSelector1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(8, 8)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(284, 32)
        Me.LayoutControlItem5.Text = "گروه"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(120, 16)
        '
        'btnLoadData
        '
        Me.btnLoadData.Text = "نمایش"
        Me.btnLoadData.Location = New System.Drawing.Point(862, 48)
        Me.btnLoadData.Name = "btnLoadData"
        Me.btnLoadData.Size = New System.Drawing.Size(128, 30)
        Me.btnLoadData.TabIndex = 4
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnLoadData
        Me.LayoutControlItem4.Location = New System.Drawing.Point(860, 46)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(132, 34)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(8, 46)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(844, 34)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'grdResult
        '
        Me.grdResult.MainView = Me.GridViewResidents
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1})
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewResidents, Me.GridViewOwnerTenantSimple, Me.LayoutView1, Me.GridViewOwners, Me.GridViewTenants})
        Me.grdResult.Location = New System.Drawing.Point(10, 88)
        Me.grdResult.Name = "grdResult"
        Me.grdResult.Size = New System.Drawing.Size(980, 452)
        Me.grdResult.TabIndex = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.grdResult
        Me.LayoutControlItem6.Location = New System.Drawing.Point(8, 86)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(984, 456)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Text = "چاپ"
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(862, 550)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(128, 32)
        Me.DropDownButtonPrint.TabIndex = 6
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem7.Location = New System.Drawing.Point(860, 548)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(132, 36)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(148, 548)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(704, 36)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnClose
        '
        Me.btnClose.Text = "بستن"
        Me.btnClose.Location = New System.Drawing.Point(10, 550)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 32)
        Me.btnClose.TabIndex = 7
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnClose
        Me.LayoutControlItem8.Location = New System.Drawing.Point(8, 548)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(132, 36)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "واحد"
        Me.GridColumn1.FieldName = "UnitName"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "گروه"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.GridColumn2.FieldName = "GroupID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "ساکن"
        Me.GridColumn3.FieldName = "FullName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "تعداد نفرات"
        Me.GridColumn4.FieldName = "PersonCount"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "متراژ"
        Me.GridColumn5.FieldName = "Metraj"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "طبقه"
        Me.GridColumn6.FieldName = "Stage"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "تعداد اتاق"
        Me.GridColumn7.FieldName = "RoomCount"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "تلفن"
        Me.GridColumn8.FieldName = "Tel"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "کد پستی"
        Me.GridColumn9.FieldName = "PostalCode"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "خالی"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn10.FieldName = "IsEmpty"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "مالک"
        Me.GridColumn11.FieldName = "OwnerName"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "مستاجر"
        Me.GridColumn12.FieldName = "TenantName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridViewResidents
        '
        Me.GridViewResidents.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridViewResidents.GridControl = Me.grdResult
        Me.GridViewResidents.Name = "GridViewResidents"
        Me.GridViewResidents.OptionsBehavior.ReadOnly = True
        Me.GridViewResidents.OptionsView.ShowGroupPanel = False
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "واحد"
        Me.GridColumn72.FieldName = "UnitName"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 0
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "گروه"
        Me.GridColumn73.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.GridColumn73.FieldName = "GroupID"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 1
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "مالک"
        Me.GridColumn74.FieldName = "OwnerName"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 2
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "تلفن همراه مالک"
        Me.GridColumn75.FieldName = "OwnerMobile"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 3
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "مستاجر"
        Me.GridColumn76.FieldName = "TenantName"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 4
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "تلفن همراه مستاجر"
        Me.GridColumn77.FieldName = "TenantMobile"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 5
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "تعداد نفرات"
        Me.GridColumn78.FieldName = "PersonCount"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 6
        '
        'GridViewOwnerTenantSimple
        '
        Me.GridViewOwnerTenantSimple.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78})
        Me.GridViewOwnerTenantSimple.GridControl = Me.grdResult
        Me.GridViewOwnerTenantSimple.Name = "GridViewOwnerTenantSimple"
        Me.GridViewOwnerTenantSimple.OptionsBehavior.ReadOnly = True
        Me.GridViewOwnerTenantSimple.OptionsView.ShowGroupPanel = False
        '
        'LayoutViewColumn1
        '
        Me.LayoutViewColumn1.Caption = "واحد"
        Me.LayoutViewColumn1.FieldName = "UnitName"
        Me.LayoutViewColumn1.Name = "LayoutViewColumn1"
        Me.LayoutViewColumn1.Visible = True
        Me.LayoutViewColumn1.VisibleIndex = 0
        '
        'LayoutViewColumn2
        '
        Me.LayoutViewColumn2.Caption = "گروه"
        Me.LayoutViewColumn2.FieldName = "GroupName"
        Me.LayoutViewColumn2.Name = "LayoutViewColumn2"
        Me.LayoutViewColumn2.Visible = True
        Me.LayoutViewColumn2.VisibleIndex = 1
        '
        'LayoutViewColumn3
        '
        Me.LayoutViewColumn3.Caption = "متراژ"
        Me.LayoutViewColumn3.FieldName = "Metraj"
        Me.LayoutViewColumn3.Name = "LayoutViewColumn3"
        Me.LayoutViewColumn3.Visible = True
        Me.LayoutViewColumn3.VisibleIndex = 2
        '
        'LayoutViewColumn4
        '
        Me.LayoutViewColumn4.Caption = "طبقه"
        Me.LayoutViewColumn4.FieldName = "Stage"
        Me.LayoutViewColumn4.Name = "LayoutViewColumn4"
        Me.LayoutViewColumn4.Visible = True
        Me.LayoutViewColumn4.VisibleIndex = 3
        '
        'LayoutViewColumn5
        '
        Me.LayoutViewColumn5.Caption = "تعداد اتاق"
        Me.LayoutViewColumn5.FieldName = "RoomCount"
        Me.LayoutViewColumn5.Name = "LayoutViewColumn5"
        Me.LayoutViewColumn5.Visible = True
        Me.LayoutViewColumn5.VisibleIndex = 4
        '
        'LayoutViewColumn6
        '
        Me.LayoutViewColumn6.Caption = "تلفن"
        Me.LayoutViewColumn6.FieldName = "Tel"
        Me.LayoutViewColumn6.Name = "LayoutViewColumn6"
        Me.LayoutViewColumn6.Visible = True
        Me.LayoutViewColumn6.VisibleIndex = 5
        '
        'LayoutViewColumn7
        '
        Me.LayoutViewColumn7.Caption = "کد پستی"
        Me.LayoutViewColumn7.FieldName = "PostalCode"
        Me.LayoutViewColumn7.Name = "LayoutViewColumn7"
        Me.LayoutViewColumn7.Visible = True
        Me.LayoutViewColumn7.VisibleIndex = 6
        '
        'LayoutViewColumn8
        '
        Me.LayoutViewColumn8.Caption = "مالک"
        Me.LayoutViewColumn8.FieldName = "OwnerName"
        Me.LayoutViewColumn8.Name = "LayoutViewColumn8"
        Me.LayoutViewColumn8.Visible = True
        Me.LayoutViewColumn8.VisibleIndex = 7
        '
        'LayoutViewColumn9
        '
        Me.LayoutViewColumn9.Caption = "تلفن همراه مالک"
        Me.LayoutViewColumn9.FieldName = "OwnerMobile"
        Me.LayoutViewColumn9.Name = "LayoutViewColumn9"
        Me.LayoutViewColumn9.Visible = True
        Me.LayoutViewColumn9.VisibleIndex = 8
        '
        'LayoutViewColumn10
        '
        Me.LayoutViewColumn10.Caption = "مستاجر"
        Me.LayoutViewColumn10.FieldName = "TenantName"
        Me.LayoutViewColumn10.Name = "LayoutViewColumn10"
        Me.LayoutViewColumn10.Visible = True
        Me.LayoutViewColumn10.VisibleIndex = 9
        '
        'LayoutViewColumn11
        '
        Me.LayoutViewColumn11.Caption = "تلفن همراه مستاجر"
        Me.LayoutViewColumn11.FieldName = "TenantMobile"
        Me.LayoutViewColumn11.Name = "LayoutViewColumn11"
        Me.LayoutViewColumn11.Visible = True
        Me.LayoutViewColumn11.VisibleIndex = 10
        '
        'LayoutViewColumn12
        '
        Me.LayoutViewColumn12.Caption = "تعداد نفرات"
        Me.LayoutViewColumn12.FieldName = "PersonCount"
        Me.LayoutViewColumn12.Name = "LayoutViewColumn12"
        Me.LayoutViewColumn12.Visible = True
        Me.LayoutViewColumn12.VisibleIndex = 11
        '
        'LayoutView1
        '
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.LayoutViewColumn1, Me.LayoutViewColumn2, Me.LayoutViewColumn3, Me.LayoutViewColumn4, Me.LayoutViewColumn5, Me.LayoutViewColumn6, Me.LayoutViewColumn7, Me.LayoutViewColumn8, Me.LayoutViewColumn9, Me.LayoutViewColumn10, Me.LayoutViewColumn11, Me.LayoutViewColumn12})
        Me.LayoutView1.GridControl = Me.grdResult
        Me.LayoutView1.Name = "LayoutView1"
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "واحد"
        Me.GridColumn66.FieldName = "UnitName"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 0
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "گروه"
        Me.GridColumn67.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.GridColumn67.FieldName = "GroupID"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 1
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "مالک"
        Me.GridColumn68.FieldName = "OwnerName"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 2
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "تلفن همراه"
        Me.GridColumn69.FieldName = "OwnerMobile"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 3
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "اعتبار"
        Me.GridColumn70.FieldName = "OwnerCredit"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 4
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "تاریخ ورود"
        Me.GridColumn71.FieldName = "OwnerEntryDate"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 5
        '
        'GridViewOwners
        '
        Me.GridViewOwners.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71})
        Me.GridViewOwners.GridControl = Me.grdResult
        Me.GridViewOwners.Name = "GridViewOwners"
        Me.GridViewOwners.OptionsBehavior.ReadOnly = True
        Me.GridViewOwners.OptionsView.ShowGroupPanel = False
        '
        'GridColumn131
        '
        Me.GridColumn131.Caption = "واحد"
        Me.GridColumn131.FieldName = "UnitName"
        Me.GridColumn131.Name = "GridColumn131"
        Me.GridColumn131.Visible = True
        Me.GridColumn131.VisibleIndex = 0
        '
        'GridColumn132
        '
        Me.GridColumn132.Caption = "گروه"
        Me.GridColumn132.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.GridColumn132.FieldName = "GroupID"
        Me.GridColumn132.Name = "GridColumn132"
        Me.GridColumn132.Visible = True
        Me.GridColumn132.VisibleIndex = 1
        '
        'GridColumn133
        '
        Me.GridColumn133.Caption = "مستاجر"
        Me.GridColumn133.FieldName = "TenantName"
        Me.GridColumn133.Name = "GridColumn133"
        Me.GridColumn133.Visible = True
        Me.GridColumn133.VisibleIndex = 2
        '
        'GridColumn134
        '
        Me.GridColumn134.Caption = "تلفن همراه"
        Me.GridColumn134.FieldName = "TenantMobile"
        Me.GridColumn134.Name = "GridColumn134"
        Me.GridColumn134.Visible = True
        Me.GridColumn134.VisibleIndex = 3
        '
        'GridColumn135
        '
        Me.GridColumn135.Caption = "اعتبار"
        Me.GridColumn135.FieldName = "TenantCredit"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.Visible = True
        Me.GridColumn135.VisibleIndex = 4
        '
        'GridColumn136
        '
        Me.GridColumn136.Caption = "تاریخ ورود"
        Me.GridColumn136.FieldName = "TenantEntryDate"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.Visible = True
        Me.GridColumn136.VisibleIndex = 5
        '
        'GridColumn159
        '
        Me.GridColumn159.Caption = "پایان قرارداد"
        Me.GridColumn159.FieldName = "TenantEndDate"
        Me.GridColumn159.Name = "GridColumn159"
        Me.GridColumn159.Visible = True
        Me.GridColumn159.VisibleIndex = 6
        '
        'GridColumn160
        '
        Me.GridColumn160.Caption = "تعداد نفرات"
        Me.GridColumn160.FieldName = "PersonCount"
        Me.GridColumn160.Name = "GridColumn160"
        Me.GridColumn160.Visible = True
        Me.GridColumn160.VisibleIndex = 7
        '
        'GridViewTenants
        '
        Me.GridViewTenants.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn131, Me.GridColumn132, Me.GridColumn133, Me.GridColumn134, Me.GridColumn135, Me.GridColumn136, Me.GridColumn159, Me.GridColumn160})
        Me.GridViewTenants.GridControl = Me.grdResult
        Me.GridViewTenants.Name = "GridViewTenants"
        Me.GridViewTenants.OptionsBehavior.ReadOnly = True
        Me.GridViewTenants.OptionsView.ShowGroupPanel = False
        '
        'Group1
        '
        Me.Group1.Name = "Group1"
        Me.Group1.Text = "واحد"
        '
        'Group2
        '
        Me.Group2.Name = "Group2"
        Me.Group2.Text = "مالک"
        '
        'Group3
        '
        Me.Group3.Name = "Group3"
        Me.Group3.Text = "مستاجر"
        '
        'Group5
        '
        Me.Group5.Name = "Group5"
        Me.Group5.Text = "ساکنین"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1000, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 592)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1000, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 592)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1000, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 592)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی Excel"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xlsx"
        Me.SaveFileDialog1.Filter = "Excel|*.xlsx"
        '
        'rptMoshakhkhasatVahedha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1000, 592)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "rptMoshakhkhasatVahedha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مشخصات واحدها"
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbWhatUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbViewType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewResidents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewOwnerTenantSimple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewOwners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTenants, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
