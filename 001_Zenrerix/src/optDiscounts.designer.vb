<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDiscounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDiscounts))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDiscounts = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDiscounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCanceled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colInsertDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colDuesDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSystematic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBoxCostType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToggleSwitchItemShowCanceled = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnPayMultiple = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevideCostByUsage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevideCostByParameter = New DevExpress.XtraBars.BarButtonItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdDiscounts)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(926, 397)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(815, 347)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 38)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 38
        Me.btnCancel.Text = "انصراف از ثبت"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 347)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 37
        Me.btnClose.Text = "بستن پنجره"
        '
        'grdDiscounts
        '
        Me.grdDiscounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.TextStringFormat = "‫رکورد {0} از {1}"
        Me.grdDiscounts.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdDiscounts.Location = New System.Drawing.Point(12, 12)
        Me.grdDiscounts.MainView = Me.grdviewDiscounts
        Me.grdDiscounts.Name = "grdDiscounts"
        Me.grdDiscounts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit1, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemImageComboBoxCostType})
        Me.grdDiscounts.Size = New System.Drawing.Size(902, 331)
        Me.grdDiscounts.TabIndex = 1
        Me.grdDiscounts.UseEmbeddedNavigator = True
        Me.grdDiscounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDiscounts})
        '
        'grdviewDiscounts
        '
        Me.grdviewDiscounts.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDiscounts.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewDiscounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonName, Me.colTopGroup, Me.colDuesGroup, Me.colDuesTitle, Me.colAmount, Me.colCanceled, Me.colInsertDate, Me.colComment, Me.colDuesDate, Me.colGroupName, Me.colId, Me.colUnitName, Me.colIsSystematic, Me.colPersonId, Me.colDuesId})
        Me.grdviewDiscounts.GridControl = Me.grdDiscounts
        Me.grdviewDiscounts.GroupPanelText = "ستون مورد نظر را به محل مشخص شده بکشید تا بر اساس آن گروه بندی انجام شود"
        Me.grdviewDiscounts.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "")})
        Me.grdviewDiscounts.Name = "grdviewDiscounts"
        Me.grdviewDiscounts.OptionsFind.AlwaysVisible = True
        Me.grdviewDiscounts.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewDiscounts.OptionsFind.ShowCloseButton = False
        Me.grdviewDiscounts.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDiscounts.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewDiscounts.OptionsView.ColumnAutoWidth = False
        Me.grdviewDiscounts.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDiscounts.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDiscounts.OptionsView.RowAutoHeight = True
        Me.grdviewDiscounts.OptionsView.ShowFooter = True
        Me.grdviewDiscounts.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colInsertDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPersonName
        '
        Me.colPersonName.Caption = "نام شخص"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 1
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلی"
        Me.colTopGroup.FieldName = "TopGroup"
        Me.colTopGroup.MaxWidth = 100
        Me.colTopGroup.MinWidth = 60
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.AllowFocus = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 5
        Me.colTopGroup.Width = 60
        '
        'colDuesGroup
        '
        Me.colDuesGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesGroup.Caption = "زیر گروه"
        Me.colDuesGroup.FieldName = "DuesGroup"
        Me.colDuesGroup.MaxWidth = 100
        Me.colDuesGroup.MinWidth = 60
        Me.colDuesGroup.Name = "colDuesGroup"
        Me.colDuesGroup.OptionsColumn.AllowEdit = False
        Me.colDuesGroup.OptionsColumn.AllowFocus = False
        Me.colDuesGroup.OptionsColumn.ReadOnly = True
        Me.colDuesGroup.Visible = True
        Me.colDuesGroup.VisibleIndex = 6
        Me.colDuesGroup.Width = 60
        '
        'colDuesTitle
        '
        Me.colDuesTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesTitle.Caption = "عنوان عوارض"
        Me.colDuesTitle.FieldName = "DuesTitle"
        Me.colDuesTitle.MinWidth = 70
        Me.colDuesTitle.Name = "colDuesTitle"
        Me.colDuesTitle.OptionsColumn.AllowEdit = False
        Me.colDuesTitle.OptionsColumn.AllowFocus = False
        Me.colDuesTitle.OptionsColumn.ReadOnly = True
        Me.colDuesTitle.Visible = True
        Me.colDuesTitle.VisibleIndex = 7
        Me.colDuesTitle.Width = 70
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ(ریال)"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 150
        Me.colAmount.MinWidth = 80
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 10
        Me.colAmount.Width = 80
        '
        'colCanceled
        '
        Me.colCanceled.AppearanceHeader.Options.UseTextOptions = True
        Me.colCanceled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCanceled.Caption = "ابطال"
        Me.colCanceled.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colCanceled.FieldName = "Canceled"
        Me.colCanceled.Name = "colCanceled"
        Me.colCanceled.OptionsColumn.AllowEdit = False
        Me.colCanceled.OptionsColumn.AllowFocus = False
        Me.colCanceled.OptionsColumn.ReadOnly = True
        Me.colCanceled.Visible = True
        Me.colCanceled.VisibleIndex = 13
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colInsertDate
        '
        Me.colInsertDate.AppearanceCell.Options.UseTextOptions = True
        Me.colInsertDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInsertDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colInsertDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInsertDate.Caption = "تاریخ سند"
        Me.colInsertDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colInsertDate.FieldName = "InsertDate"
        Me.colInsertDate.MaxWidth = 84
        Me.colInsertDate.MinWidth = 84
        Me.colInsertDate.Name = "colInsertDate"
        Me.colInsertDate.OptionsColumn.AllowEdit = False
        Me.colInsertDate.OptionsColumn.AllowFocus = False
        Me.colInsertDate.OptionsColumn.ReadOnly = True
        Me.colInsertDate.Visible = True
        Me.colInsertDate.VisibleIndex = 9
        Me.colInsertDate.Width = 84
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit2.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 300
        Me.colComment.MinWidth = 50
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 11
        Me.colComment.Width = 50
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colDuesDate
        '
        Me.colDuesDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.Caption = "تاریخ عوارض"
        Me.colDuesDate.FieldName = "DuesDate"
        Me.colDuesDate.MaxWidth = 84
        Me.colDuesDate.MinWidth = 84
        Me.colDuesDate.Name = "colDuesDate"
        Me.colDuesDate.OptionsColumn.AllowEdit = False
        Me.colDuesDate.OptionsColumn.AllowFocus = False
        Me.colDuesDate.OptionsColumn.ReadOnly = True
        Me.colDuesDate.Visible = True
        Me.colDuesDate.VisibleIndex = 8
        Me.colDuesDate.Width = 84
        '
        'colGroupName
        '
        Me.colGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.Caption = "پلاک"
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.MinWidth = 50
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupName.OptionsColumn.AllowFocus = False
        Me.colGroupName.OptionsColumn.ReadOnly = True
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 2
        Me.colGroupName.Width = 50
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.AppearanceHeader.Options.UseTextOptions = True
        Me.colId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "Id"
        Me.colId.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colId.MinWidth = 40
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 40
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.MaxWidth = 84
        Me.colUnitName.MinWidth = 84
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 3
        Me.colUnitName.Width = 84
        '
        'colIsSystematic
        '
        Me.colIsSystematic.Caption = "سیستمی بوده"
        Me.colIsSystematic.FieldName = "IsSystematic"
        Me.colIsSystematic.Name = "colIsSystematic"
        Me.colIsSystematic.OptionsColumn.AllowEdit = False
        Me.colIsSystematic.OptionsColumn.AllowFocus = False
        Me.colIsSystematic.OptionsColumn.ReadOnly = True
        Me.colIsSystematic.Visible = True
        Me.colIsSystematic.VisibleIndex = 12
        '
        'colPersonId
        '
        Me.colPersonId.Caption = "PersonId"
        Me.colPersonId.FieldName = "PersonId"
        Me.colPersonId.Name = "colPersonId"
        Me.colPersonId.OptionsColumn.AllowEdit = False
        Me.colPersonId.OptionsColumn.AllowFocus = False
        Me.colPersonId.OptionsColumn.ReadOnly = True
        '
        'colDuesId
        '
        Me.colDuesId.Caption = "شناسه عوارض"
        Me.colDuesId.FieldName = "DuesId"
        Me.colDuesId.Name = "colDuesId"
        Me.colDuesId.OptionsColumn.AllowEdit = False
        Me.colDuesId.OptionsColumn.AllowFocus = False
        Me.colDuesId.OptionsColumn.ReadOnly = True
        Me.colDuesId.Visible = True
        Me.colDuesId.VisibleIndex = 4
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "PersonName"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemImageComboBoxCostType
        '
        Me.RepositoryItemImageComboBoxCostType.AutoHeight = False
        Me.RepositoryItemImageComboBoxCostType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBoxCostType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شارژ", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تعمیرات و نگهداری", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بابت عیدی کارگر", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کارکرد دستمزدی منشی", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کارکرد دستمزدی آبادارچی", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کارکرد دستمزدی نگهبان", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کارکرد دستمزدی خدماتی", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خسارت", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("قبض", 9, -1)})
        Me.RepositoryItemImageComboBoxCostType.Name = "RepositoryItemImageComboBoxCostType"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(926, 397)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdDiscounts
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(906, 335)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 335)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(117, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(117, 335)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(686, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnCancel
        Me.LayoutControlItem3.Location = New System.Drawing.Point(803, 335)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(103, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrint, Me.btnSaveChanges, Me.btnPayMultiple, Me.btnDevideCostByUsage, Me.btnDevideCostByParameter, Me.BarToggleSwitchItemShowCanceled})
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemToggleSwitch1})
        Me.BarManager1.RightToLeft = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Bar1
        '
        Me.Bar1.BarName = "ToolBar"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSaveChanges, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarToggleSwitchItemShowCanceled, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "ToolBar"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "چاپ"
        Me.btnPrint.Id = 2
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.btnPrint.Name = "btnPrint"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Caption = "ذخیره تغییرات"
        Me.btnSaveChanges.Id = 3
        Me.btnSaveChanges.ImageOptions.Image = CType(resources.GetObject("btnSaveChanges.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.btnSaveChanges.Name = "btnSaveChanges"
        '
        'BarToggleSwitchItemShowCanceled
        '
        Me.BarToggleSwitchItemShowCanceled.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarToggleSwitchItemShowCanceled.Caption = "نمایش عوارض ابطالی"
        Me.BarToggleSwitchItemShowCanceled.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BarToggleSwitchItemShowCanceled.Edit = Me.RepositoryItemToggleSwitch1
        Me.BarToggleSwitchItemShowCanceled.Id = 11
        Me.BarToggleSwitchItemShowCanceled.Name = "BarToggleSwitchItemShowCanceled"
        '
        'RepositoryItemToggleSwitch1
        '
        Me.RepositoryItemToggleSwitch1.AutoHeight = False
        Me.RepositoryItemToggleSwitch1.Name = "RepositoryItemToggleSwitch1"
        Me.RepositoryItemToggleSwitch1.OffText = "خیر"
        Me.RepositoryItemToggleSwitch1.OnText = "بلی"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(926, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 444)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(926, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 397)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(926, 47)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 397)
        '
        'btnPayMultiple
        '
        Me.btnPayMultiple.Caption = "پرداخت چندین عوارضی"
        Me.btnPayMultiple.Id = 6
        Me.btnPayMultiple.Name = "btnPayMultiple"
        '
        'btnDevideCostByUsage
        '
        Me.btnDevideCostByUsage.Caption = "تقسیم هزینه بر اساس سهمیه"
        Me.btnDevideCostByUsage.Id = 7
        Me.btnDevideCostByUsage.Name = "btnDevideCostByUsage"
        '
        'btnDevideCostByParameter
        '
        Me.btnDevideCostByParameter.Caption = "تقسیم هزینه بر اساس پارامتر"
        Me.btnDevideCostByParameter.Id = 8
        Me.btnDevideCostByParameter.Name = "btnDevideCostByParameter"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(153, 202)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(384, 40)
        Me.FlyoutPanel1.TabIndex = 106
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(384, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "با موفقیت ذخیره شد"
        '
        'optDiscounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(926, 444)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "optDiscounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست عوارض"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdDiscounts As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDiscounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxCostType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCanceled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colInsertDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colDuesDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsSystematic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditContractor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToggleSwitchItemShowCanceled As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnPayMultiple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevideCostByUsage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevideCostByParameter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPersonId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDuesId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
End Class
