<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptUnitRents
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptUnitRents))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.gridUnit = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRentFinishDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainingDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciUnits = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.gridUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.gridUnit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(917, 502, 250, 341)
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(759, 542)
        Me.LayoutControl1.TabIndex = 61
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(599, 492)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(148, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 73
        Me.DropDownButtonPrint.Text = "چاپ گزارش"
        '
        'gridUnit
        '
        Me.gridUnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.gridUnit.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.gridUnit.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.gridUnit.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از ویرایش"
        Me.gridUnit.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.gridUnit.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.gridUnit.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gridUnit.EmbeddedNavigator.Buttons.EndEdit.Hint = "انجام ویرایش"
        Me.gridUnit.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.gridUnit.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.gridUnit.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکورد"
        Me.gridUnit.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.gridUnit.EmbeddedNavigator.Buttons.NextPage.Hint = "NextPage"
        Me.gridUnit.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.gridUnit.EmbeddedNavigator.Buttons.PrevPage.Hint = "PrevPage"
        Me.gridUnit.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.gridUnit.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.gridUnit.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.gridUnit.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.gridUnit.Location = New System.Drawing.Point(12, 12)
        Me.gridUnit.MainView = Me.GridView1
        Me.gridUnit.Name = "gridUnit"
        Me.gridUnit.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups})
        Me.gridUnit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.gridUnit.Size = New System.Drawing.Size(735, 449)
        Me.gridUnit.TabIndex = 62
        Me.gridUnit.UseEmbeddedNavigator = True
        Me.gridUnit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colOwnerName, Me.colTenantName, Me.colRentFinishDate, Me.colRemainingDays, Me.colGroupID})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.gridUnit
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "جستجو"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRemainingDays, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroupID, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnitID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colUnitID
        '
        Me.colUnitID.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitID.Caption = "کد واحد"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.OptionsColumn.AllowEdit = False
        Me.colUnitID.OptionsColumn.AllowFocus = False
        Me.colUnitID.OptionsColumn.ReadOnly = True
        Me.colUnitID.OptionsFilter.AllowAutoFilter = False
        Me.colUnitID.OptionsFilter.AllowFilter = False
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 1
        Me.colUnitID.Width = 77
        '
        'colOwnerName
        '
        Me.colOwnerName.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwnerName.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerName.Caption = "مالک"
        Me.colOwnerName.FieldName = "OwnerName"
        Me.colOwnerName.Name = "colOwnerName"
        Me.colOwnerName.OptionsColumn.AllowEdit = False
        Me.colOwnerName.OptionsColumn.AllowFocus = False
        Me.colOwnerName.OptionsColumn.ReadOnly = True
        Me.colOwnerName.OptionsFilter.AllowAutoFilter = False
        Me.colOwnerName.OptionsFilter.AllowFilter = False
        Me.colOwnerName.Visible = True
        Me.colOwnerName.VisibleIndex = 2
        Me.colOwnerName.Width = 53
        '
        'colTenantName
        '
        Me.colTenantName.AppearanceCell.Options.UseTextOptions = True
        Me.colTenantName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTenantName.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantName.Caption = "مستاجر"
        Me.colTenantName.FieldName = "TenantName"
        Me.colTenantName.Name = "colTenantName"
        Me.colTenantName.OptionsColumn.AllowEdit = False
        Me.colTenantName.OptionsColumn.AllowFocus = False
        Me.colTenantName.OptionsColumn.ReadOnly = True
        Me.colTenantName.OptionsFilter.AllowAutoFilter = False
        Me.colTenantName.OptionsFilter.AllowFilter = False
        Me.colTenantName.Visible = True
        Me.colTenantName.VisibleIndex = 3
        Me.colTenantName.Width = 39
        '
        'colRentFinishDate
        '
        Me.colRentFinishDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRentFinishDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRentFinishDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colRentFinishDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRentFinishDate.Caption = "تاریخ پایان قرارداد"
        Me.colRentFinishDate.FieldName = "RentFinishDate"
        Me.colRentFinishDate.Name = "colRentFinishDate"
        Me.colRentFinishDate.OptionsColumn.AllowEdit = False
        Me.colRentFinishDate.OptionsColumn.AllowFocus = False
        Me.colRentFinishDate.OptionsColumn.ReadOnly = True
        Me.colRentFinishDate.OptionsFilter.AllowAutoFilter = False
        Me.colRentFinishDate.OptionsFilter.AllowFilter = False
        Me.colRentFinishDate.Visible = True
        Me.colRentFinishDate.VisibleIndex = 4
        Me.colRentFinishDate.Width = 58
        '
        'colRemainingDays
        '
        Me.colRemainingDays.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainingDays.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainingDays.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainingDays.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainingDays.Caption = "روزهای مانده تا پایان قرارداد"
        Me.colRemainingDays.FieldName = "RemainingDays"
        Me.colRemainingDays.Name = "colRemainingDays"
        Me.colRemainingDays.OptionsColumn.AllowEdit = False
        Me.colRemainingDays.OptionsColumn.AllowFocus = False
        Me.colRemainingDays.OptionsColumn.ReadOnly = True
        Me.colRemainingDays.OptionsFilter.AllowAutoFilter = False
        Me.colRemainingDays.OptionsFilter.AllowFilter = False
        Me.colRemainingDays.Visible = True
        Me.colRemainingDays.VisibleIndex = 5
        Me.colRemainingDays.Width = 74
        '
        'colGroupID
        '
        Me.colGroupID.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupID.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupID.Caption = "گروه"
        Me.colGroupID.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.OptionsColumn.AllowEdit = False
        Me.colGroupID.OptionsColumn.AllowFocus = False
        Me.colGroupID.OptionsColumn.ReadOnly = True
        Me.colGroupID.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxGroups.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 492)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "اصلی"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.lciUnits, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "اصلی"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(759, 542)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "فضای خالی"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 453)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 27)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 27)
        Me.EmptySpaceItem1.Name = "فضای خالی"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(739, 27)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciUnits
        '
        Me.lciUnits.Control = Me.gridUnit
        Me.lciUnits.CustomizationFormText = "گرید واحد"
        Me.lciUnits.Location = New System.Drawing.Point(0, 0)
        Me.lciUnits.Name = "lciUnits"
        Me.lciUnits.Size = New System.Drawing.Size(739, 453)
        Me.lciUnits.TextSize = New System.Drawing.Size(0, 0)
        Me.lciUnits.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.CustomizationFormText = "btnClose"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 480)
        Me.LayoutControlItem1.Name = "btnClose"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(94, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "فضای خالی"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(94, 480)
        Me.EmptySpaceItem2.Name = "فضای خالی"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(493, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem2.Location = New System.Drawing.Point(587, 480)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(152, 42)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(152, 42)
        Me.LayoutControlItem2.Name = "btnPrint"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(152, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "units.xlsx"
        Me.SaveFileDialog1.Filter = "xlsx|*.xlsx"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(759, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(759, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 542)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(759, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "پیش نمایش چاپ گرید"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "انتقال به اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptUnitRents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(759, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(775, 580)
        Me.Name = "rptUnitRents"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست واحد های فاقد مستاجر"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.gridUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents gridUnit As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenantName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRentFinishDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemainingDays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents lciUnits As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
