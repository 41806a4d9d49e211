<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptListCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptListCharge))
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.tsShowUnitAssets = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowPortionOfCosts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtYear = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEditMonth = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCreateList = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colFloor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoStage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsEmpty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPortionOfCosts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssets = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMonthlyCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.tsShowUnitAssets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowPortionOfCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl3
        '
        Me.LayoutControl3.AllowCustomization = False
        Me.LayoutControl3.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl3.Controls.Add(Me.tsShowUnitAssets)
        Me.LayoutControl3.Controls.Add(Me.tsShowPortionOfCosts)
        Me.LayoutControl3.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl3.Controls.Add(Me.btnClose)
        Me.LayoutControl3.Controls.Add(Me.txtYear)
        Me.LayoutControl3.Controls.Add(Me.ComboBoxEditMonth)
        Me.LayoutControl3.Controls.Add(Me.btnCreateList)
        Me.LayoutControl3.Controls.Add(Me.grdResult)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1067, 507)
        Me.LayoutControl3.TabIndex = 43
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(911, 457)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(144, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl3
        Me.DropDownButtonPrint.TabIndex = 111
        Me.DropDownButtonPrint.Text = "گزارش"
        '
        'tsShowUnitAssets
        '
        Me.tsShowUnitAssets.AutoSizeInLayoutControl = True
        Me.tsShowUnitAssets.EditValue = True
        Me.tsShowUnitAssets.Location = New System.Drawing.Point(145, 40)
        Me.tsShowUnitAssets.Name = "tsShowUnitAssets"
        Me.tsShowUnitAssets.Properties.OffText = "غیر فعال"
        Me.tsShowUnitAssets.Properties.OnText = "فعال"
        Me.tsShowUnitAssets.Size = New System.Drawing.Size(107, 24)
        Me.tsShowUnitAssets.StyleController = Me.LayoutControl3
        Me.tsShowUnitAssets.TabIndex = 95
        '
        'tsShowPortionOfCosts
        '
        Me.tsShowPortionOfCosts.AutoSizeInLayoutControl = True
        Me.tsShowPortionOfCosts.EditValue = True
        Me.tsShowPortionOfCosts.Location = New System.Drawing.Point(145, 12)
        Me.tsShowPortionOfCosts.Name = "tsShowPortionOfCosts"
        Me.tsShowPortionOfCosts.Properties.OffText = "غیر فعال"
        Me.tsShowPortionOfCosts.Properties.OnText = "فعال"
        Me.tsShowPortionOfCosts.Size = New System.Drawing.Size(107, 24)
        Me.tsShowPortionOfCosts.StyleController = Me.LayoutControl3
        Me.tsShowPortionOfCosts.TabIndex = 94
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(504, 33)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(262, 28)
        Me.GroupSelector1.TabIndex = 93
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 457)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl3
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "بستن"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.EditValue = ""
        Me.txtYear.Location = New System.Drawing.Point(950, 33)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Properties.Appearance.Options.UseTextOptions = True
        Me.txtYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtYear.Properties.Mask.EditMask = "n0"
        Me.txtYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtYear.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtYear.Size = New System.Drawing.Size(76, 20)
        Me.txtYear.StyleController = Me.LayoutControl3
        Me.txtYear.TabIndex = 0
        '
        'ComboBoxEditMonth
        '
        Me.ComboBoxEditMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditMonth.Location = New System.Drawing.Point(795, 33)
        Me.ComboBoxEditMonth.Name = "ComboBoxEditMonth"
        Me.ComboBoxEditMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditMonth.Properties.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.ComboBoxEditMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEditMonth.Size = New System.Drawing.Size(132, 20)
        Me.ComboBoxEditMonth.StyleController = Me.LayoutControl3
        Me.ComboBoxEditMonth.TabIndex = 1
        '
        'btnCreateList
        '
        Me.btnCreateList.Image = CType(resources.GetObject("btnCreateList.Image"), System.Drawing.Image)
        Me.btnCreateList.Location = New System.Drawing.Point(403, 12)
        Me.btnCreateList.Name = "btnCreateList"
        Me.btnCreateList.Size = New System.Drawing.Size(94, 52)
        Me.btnCreateList.StyleController = Me.LayoutControl3
        Me.btnCreateList.TabIndex = 3
        Me.btnCreateList.Text = "ایجاد لیست"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی10تایی"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی10تایی"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "{0:n0}آیتم از{1:n0}آیتم"
        Me.grdResult.Location = New System.Drawing.Point(12, 68)
        Me.grdResult.MainView = Me.grdviewList
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroup})
        Me.grdResult.Size = New System.Drawing.Size(1043, 385)
        Me.grdResult.TabIndex = 8
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewList})
        '
        'grdviewList
        '
        Me.grdviewList.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewList.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewList.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewList.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewList.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewList.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewList.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewList.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewList.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewList.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroupId, Me.colFloor, Me.colUnitName, Me.colMeter, Me.colPersonCount, Me.colCoStage, Me.colIsEmpty, Me.colPersonName, Me.colAmount, Me.colPortionOfCosts, Me.colPaid, Me.colUnitAssets})
        Me.grdviewList.GridControl = Me.grdResult
        Me.grdviewList.Name = "grdviewList"
        Me.grdviewList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewList.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewList.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewList.OptionsView.RowAutoHeight = True
        Me.grdviewList.OptionsView.ShowAutoFilterRow = True
        Me.grdviewList.OptionsView.ShowFooter = True
        Me.grdviewList.OptionsView.ShowGroupPanel = False
        Me.grdviewList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroupId, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnitName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "گروه"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroupId.FieldName = "GroupId"
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.OptionsColumn.AllowEdit = False
        Me.colGroupId.OptionsColumn.AllowFocus = False
        Me.colGroupId.OptionsColumn.ReadOnly = True
        Me.colGroupId.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'colFloor
        '
        Me.colFloor.AppearanceCell.Options.UseTextOptions = True
        Me.colFloor.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colFloor.AppearanceHeader.Options.UseTextOptions = True
        Me.colFloor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFloor.Caption = "طبقه"
        Me.colFloor.FieldName = "Floor"
        Me.colFloor.MaxWidth = 50
        Me.colFloor.MinWidth = 50
        Me.colFloor.Name = "colFloor"
        Me.colFloor.OptionsColumn.AllowEdit = False
        Me.colFloor.OptionsColumn.AllowFocus = False
        Me.colFloor.OptionsColumn.ReadOnly = True
        Me.colFloor.Visible = True
        Me.colFloor.VisibleIndex = 2
        Me.colFloor.Width = 50
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.MaxWidth = 80
        Me.colUnitName.MinWidth = 80
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "UnitName", "تعداد واحد:{0}")})
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        Me.colUnitName.Width = 80
        '
        'colMeter
        '
        Me.colMeter.AppearanceCell.Options.UseTextOptions = True
        Me.colMeter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMeter.AppearanceHeader.Options.UseTextOptions = True
        Me.colMeter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMeter.Caption = "متراژ"
        Me.colMeter.FieldName = "Metraj"
        Me.colMeter.MaxWidth = 70
        Me.colMeter.MinWidth = 60
        Me.colMeter.Name = "colMeter"
        Me.colMeter.OptionsColumn.AllowEdit = False
        Me.colMeter.OptionsColumn.AllowFocus = False
        Me.colMeter.OptionsColumn.ReadOnly = True
        Me.colMeter.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Metraj", "جمع متراژ:{0:n}")})
        Me.colMeter.Visible = True
        Me.colMeter.VisibleIndex = 3
        Me.colMeter.Width = 60
        '
        'colPersonCount
        '
        Me.colPersonCount.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonCount.Caption = "تعداد نفرات"
        Me.colPersonCount.FieldName = "PersonCount"
        Me.colPersonCount.MaxWidth = 50
        Me.colPersonCount.MinWidth = 50
        Me.colPersonCount.Name = "colPersonCount"
        Me.colPersonCount.OptionsColumn.AllowEdit = False
        Me.colPersonCount.OptionsColumn.AllowFocus = False
        Me.colPersonCount.OptionsColumn.ReadOnly = True
        Me.colPersonCount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PersonCount", "جمع متراژ:{0:n}")})
        Me.colPersonCount.Visible = True
        Me.colPersonCount.VisibleIndex = 4
        Me.colPersonCount.Width = 50
        '
        'colCoStage
        '
        Me.colCoStage.AppearanceCell.Options.UseTextOptions = True
        Me.colCoStage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCoStage.AppearanceHeader.Options.UseTextOptions = True
        Me.colCoStage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCoStage.Caption = "نرخ طبقه"
        Me.colCoStage.FieldName = "CoStage"
        Me.colCoStage.MaxWidth = 70
        Me.colCoStage.MinWidth = 70
        Me.colCoStage.Name = "colCoStage"
        Me.colCoStage.OptionsColumn.AllowEdit = False
        Me.colCoStage.OptionsColumn.AllowFocus = False
        Me.colCoStage.OptionsColumn.ReadOnly = True
        Me.colCoStage.Visible = True
        Me.colCoStage.VisibleIndex = 5
        Me.colCoStage.Width = 70
        '
        'colIsEmpty
        '
        Me.colIsEmpty.Caption = "خالی"
        Me.colIsEmpty.FieldName = "IsEmptyUnit"
        Me.colIsEmpty.MaxWidth = 60
        Me.colIsEmpty.MinWidth = 60
        Me.colIsEmpty.Name = "colIsEmpty"
        Me.colIsEmpty.OptionsColumn.AllowEdit = False
        Me.colIsEmpty.OptionsColumn.AllowFocus = False
        Me.colIsEmpty.OptionsColumn.ReadOnly = True
        Me.colIsEmpty.Visible = True
        Me.colIsEmpty.VisibleIndex = 6
        Me.colIsEmpty.Width = 60
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "نام"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 7
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ شارژ"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 100
        Me.colAmount.MinWidth = 100
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "جمع شارژ:{0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 8
        Me.colAmount.Width = 100
        '
        'colPortionOfCosts
        '
        Me.colPortionOfCosts.AppearanceHeader.Options.UseTextOptions = True
        Me.colPortionOfCosts.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPortionOfCosts.Caption = "دقیقترین سهم از هزینه ها"
        Me.colPortionOfCosts.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPortionOfCosts.FieldName = "PortionOfCosts"
        Me.colPortionOfCosts.MaxWidth = 400
        Me.colPortionOfCosts.Name = "colPortionOfCosts"
        Me.colPortionOfCosts.OptionsColumn.AllowEdit = False
        Me.colPortionOfCosts.OptionsColumn.AllowFocus = False
        Me.colPortionOfCosts.OptionsColumn.ReadOnly = True
        Me.colPortionOfCosts.Visible = True
        Me.colPortionOfCosts.VisibleIndex = 9
        Me.colPortionOfCosts.Width = 130
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPaid
        '
        Me.colPaid.Caption = "تسویه شده"
        Me.colPaid.FieldName = "Paid"
        Me.colPaid.MaxWidth = 70
        Me.colPaid.Name = "colPaid"
        Me.colPaid.OptionsColumn.AllowEdit = False
        Me.colPaid.OptionsColumn.AllowFocus = False
        Me.colPaid.OptionsColumn.ReadOnly = True
        Me.colPaid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colPaid.Visible = True
        Me.colPaid.VisibleIndex = 11
        Me.colPaid.Width = 50
        '
        'colUnitAssets
        '
        Me.colUnitAssets.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssets.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssets.Caption = "لیست وسایل شخصی در بهای خدمات"
        Me.colUnitAssets.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colUnitAssets.FieldName = "UnitAssets"
        Me.colUnitAssets.MaxWidth = 200
        Me.colUnitAssets.Name = "colUnitAssets"
        Me.colUnitAssets.OptionsColumn.AllowEdit = False
        Me.colUnitAssets.OptionsColumn.AllowFocus = False
        Me.colUnitAssets.OptionsColumn.ReadOnly = True
        Me.colUnitAssets.Visible = True
        Me.colUnitAssets.VisibleIndex = 10
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LayoutControlGroup4, Me.LayoutControlItem22, Me.EmptySpaceItem3, Me.LayoutControlItem3, Me.EmptySpaceItem5, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1067, 507)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.grdResult
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(1047, 389)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnCreateList
        Me.LayoutControlItem12.Location = New System.Drawing.Point(391, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(97, 42)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(98, 56)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.lciMonthlyCharge, Me.LayoutControlItem2})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(489, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(558, 56)
        Me.LayoutControlGroup4.Text = "شارژ ماهانه"
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtYear
        Me.LayoutControlItem14.Location = New System.Drawing.Point(446, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(106, 32)
        Me.LayoutControlItem14.Text = "سال تقویمی"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'lciMonthlyCharge
        '
        Me.lciMonthlyCharge.Control = Me.ComboBoxEditMonth
        Me.lciMonthlyCharge.Location = New System.Drawing.Point(291, 0)
        Me.lciMonthlyCharge.Name = "lciMonthlyCharge"
        Me.lciMonthlyCharge.Size = New System.Drawing.Size(155, 32)
        Me.lciMonthlyCharge.Text = "ماه تقویمی"
        Me.lciMonthlyCharge.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciMonthlyCharge.TextSize = New System.Drawing.Size(14, 13)
        Me.lciMonthlyCharge.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GroupSelector1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(291, 32)
        Me.LayoutControlItem2.Text = "گروه"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.btnClose
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 445)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(85, 445)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(814, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsShowPortionOfCosts
        Me.LayoutControlItem3.Location = New System.Drawing.Point(133, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(258, 28)
        Me.LayoutControlItem3.Text = "نمایش دقیق ترین سهم از هزینه ها"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(144, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(133, 56)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.tsShowUnitAssets
        Me.LayoutControlItem4.Location = New System.Drawing.Point(133, 28)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(258, 28)
        Me.LayoutControlItem4.Text = "نمایش لیست وسایل شخصی در بهای خدمات"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(144, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem5.Location = New System.Drawing.Point(899, 445)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(148, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(148, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(148, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "SaveFileDialog1"
        Me.SaveFileDialog1.Filter = "Excel Workbook (*.xlsx)|*.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی اکسل"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1067, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 507)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1067, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 507)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1067, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 507)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "پرینت"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptListCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1067, 507)
        Me.Controls.Add(Me.LayoutControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 500)
        Me.Name = "rptListCharge"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست شارژ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.tsShowUnitAssets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowPortionOfCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoStage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFloor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPortionOfCosts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCreateList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxEditMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMonthlyCharge As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colIsEmpty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents tsShowPortionOfCosts As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colGroupId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colPaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsShowUnitAssets As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colUnitAssets As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
End Class
