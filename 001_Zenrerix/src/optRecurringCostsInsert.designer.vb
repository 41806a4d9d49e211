<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optRecurringCostsInsert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optRecurringCostsInsert))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditExp = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFromDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colToDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditProject = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PersianDatePickerInsertDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnManage = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditExp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 316)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "لغو"
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(740, 316)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(98, 38)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 1
        Me.btnInsert.Text = "درج"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Hint = "درج"
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو"
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت"
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "برو به ابتدا"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "برو به انتها"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "%0.0f از %1.0f"
        Me.GridControl1.Location = New System.Drawing.Point(12, 54)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditExp, Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemTextEdit1, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemSearchLookUpEditProject})
        Me.GridControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GridControl1.Size = New System.Drawing.Size(826, 258)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colExpenseType, Me.colExpenseAmount, Me.colFromDate, Me.colToDate, Me.colComment, Me.colGroupID, Me.colContractor, Me.colProjectId})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coID
        '
        Me.coID.FieldName = "ID"
        Me.coID.Name = "coID"
        '
        'colExpenseType
        '
        Me.colExpenseType.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseType.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseType.Caption = "عنوان هزینه"
        Me.colExpenseType.ColumnEdit = Me.RepositoryItemSearchLookUpEditExp
        Me.colExpenseType.FieldName = "CostKindId"
        Me.colExpenseType.Name = "colExpenseType"
        Me.colExpenseType.OptionsColumn.AllowEdit = False
        Me.colExpenseType.OptionsColumn.AllowFocus = False
        Me.colExpenseType.OptionsColumn.ReadOnly = True
        Me.colExpenseType.OptionsFilter.AllowFilter = False
        Me.colExpenseType.Visible = True
        Me.colExpenseType.VisibleIndex = 0
        Me.colExpenseType.Width = 202
        '
        'RepositoryItemSearchLookUpEditExp
        '
        Me.RepositoryItemSearchLookUpEditExp.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditExp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditExp.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditExp.Name = "RepositoryItemSearchLookUpEditExp"
        Me.RepositoryItemSearchLookUpEditExp.NullText = "عنوان هزینه را وارد کنید"
        Me.RepositoryItemSearchLookUpEditExp.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditExp.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseId, Me.colExpenseName, Me.colExpesneGroup, Me.colTopGroup})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colExpenseId
        '
        Me.colExpenseId.FieldName = "ID"
        Me.colExpenseId.Name = "colExpenseId"
        '
        'colExpenseName
        '
        Me.colExpenseName.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpenseName.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName.Caption = "نام هزینه"
        Me.colExpenseName.FieldName = "Name"
        Me.colExpenseName.Name = "colExpenseName"
        Me.colExpenseName.Visible = True
        Me.colExpenseName.VisibleIndex = 0
        '
        'colExpesneGroup
        '
        Me.colExpesneGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "دسته هزینه"
        Me.colExpesneGroup.FieldName = "DefaultGroupName"
        Me.colExpesneGroup.Name = "colExpesneGroup"
        Me.colExpesneGroup.Visible = True
        Me.colExpesneGroup.VisibleIndex = 1
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلی"
        Me.colTopGroup.FieldName = "MainGroupName"
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 2
        '
        'colExpenseAmount
        '
        Me.colExpenseAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseAmount.Caption = "مبلغ هزینه"
        Me.colExpenseAmount.DisplayFormat.FormatString = "n0"
        Me.colExpenseAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseAmount.FieldName = "Amount"
        Me.colExpenseAmount.Name = "colExpenseAmount"
        Me.colExpenseAmount.OptionsFilter.AllowFilter = False
        Me.colExpenseAmount.Visible = True
        Me.colExpenseAmount.VisibleIndex = 1
        Me.colExpenseAmount.Width = 110
        '
        'colFromDate
        '
        Me.colFromDate.AppearanceCell.Options.UseTextOptions = True
        Me.colFromDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFromDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colFromDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFromDate.Caption = "از تاریخ"
        Me.colFromDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colFromDate.FieldName = "FromDate"
        Me.colFromDate.Name = "colFromDate"
        Me.colFromDate.OptionsFilter.AllowFilter = False
        Me.colFromDate.Width = 126
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colToDate
        '
        Me.colToDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colToDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colToDate.Caption = "تاریخ پایان"
        Me.colToDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colToDate.FieldName = "ToDate"
        Me.colToDate.Name = "colToDate"
        Me.colToDate.Width = 101
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات هزینه"
        Me.colComment.FieldName = "Comment"
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 3
        Me.colComment.Width = 130
        '
        'colGroupID
        '
        Me.colGroupID.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupID.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupID.Caption = "گروه"
        Me.colGroupID.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroupID.FieldName = "GroupId"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.OptionsColumn.AllowEdit = False
        Me.colGroupID.OptionsColumn.AllowFocus = False
        Me.colGroupID.OptionsColumn.ReadOnly = True
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 2
        Me.colGroupID.Width = 105
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxGroup.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'colContractor
        '
        Me.colContractor.Caption = "عوامل"
        Me.colContractor.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractor
        Me.colContractor.FieldName = "Contractor"
        Me.colContractor.Name = "colContractor"
        Me.colContractor.OptionsColumn.AllowEdit = False
        Me.colContractor.OptionsColumn.AllowFocus = False
        Me.colContractor.OptionsColumn.ReadOnly = True
        Me.colContractor.Visible = True
        Me.colContractor.VisibleIndex = 4
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colProjectId
        '
        Me.colProjectId.Caption = "پروژه"
        Me.colProjectId.ColumnEdit = Me.RepositoryItemSearchLookUpEditProject
        Me.colProjectId.FieldName = "ProjectId"
        Me.colProjectId.Name = "colProjectId"
        Me.colProjectId.OptionsColumn.AllowEdit = False
        Me.colProjectId.OptionsColumn.AllowFocus = False
        Me.colProjectId.OptionsColumn.ReadOnly = True
        Me.colProjectId.Visible = True
        Me.colProjectId.VisibleIndex = 5
        '
        'RepositoryItemSearchLookUpEditProject
        '
        Me.RepositoryItemSearchLookUpEditProject.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditProject.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditProject.DisplayMember = "ProjectName"
        Me.RepositoryItemSearchLookUpEditProject.Name = "RepositoryItemSearchLookUpEditProject"
        Me.RepositoryItemSearchLookUpEditProject.NullText = ""
        Me.RepositoryItemSearchLookUpEditProject.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditProject.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'PersianDatePickerInsertDate
        '
        Me.PersianDatePickerInsertDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerInsertDate.EnterMoveNextControl = False
        Me.PersianDatePickerInsertDate.LoadEmpty = False
        Me.PersianDatePickerInsertDate.Location = New System.Drawing.Point(590, 12)
        Me.PersianDatePickerInsertDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerInsertDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerInsertDate.MinimumSize = New System.Drawing.Size(120, 26)
        Me.PersianDatePickerInsertDate.Name = "PersianDatePickerInsertDate"
        Me.PersianDatePickerInsertDate.ReadOnly = False
        Me.PersianDatePickerInsertDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerInsertDate.Serial = "0"
        Me.PersianDatePickerInsertDate.Size = New System.Drawing.Size(152, 30)
        Me.PersianDatePickerInsertDate.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnManage)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerInsertDate)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(850, 366)
        Me.LayoutControl1.TabIndex = 69
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem5, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(850, 366)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(830, 262)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PersianDatePickerInsertDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(578, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(252, 34)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(252, 34)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(252, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "تاریخ ثبت رکوردهای گردشی در سال :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnInsert
        Me.LayoutControlItem3.Location = New System.Drawing.Point(728, 304)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(102, 0)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(102, 33)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnClose
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 304)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(112, 42)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(112, 42)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(112, 42)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(112, 304)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(616, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnManage
        '
        Me.btnManage.Image = CType(resources.GetObject("btnManage.Image"), System.Drawing.Image)
        Me.btnManage.Location = New System.Drawing.Point(12, 12)
        Me.btnManage.Name = "btnManage"
        Me.btnManage.Size = New System.Drawing.Size(40, 38)
        Me.btnManage.StyleController = Me.LayoutControl1
        Me.btnManage.TabIndex = 102
        Me.btnManage.ToolTip = "مدیریت هزینه های گردشی"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnManage
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(44, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(534, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'optRecurringCostsInsert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(850, 366)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "optRecurringCostsInsert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت هزینه های درآمد گردشی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditExp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFromDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditExp As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colToDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colExpenseId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersianDatePickerInsertDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents colContractor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditContractor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditProject As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnManage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
