<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optGrantedLoanTahatorWithCost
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
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optGrantedLoanTahatorWithCost))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditRemain = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEditPaidAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.grdGrantedLoans = New DevExpress.XtraGrid.GridControl()
        Me.grdviewGrantedLoans = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefundedAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.MemoExEdit = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnTahator = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditRemain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGrantedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewGrantedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CalcEditRemain)
        Me.LayoutControl1.Controls.Add(Me.CalcEditPaidAmount)
        Me.LayoutControl1.Controls.Add(Me.grdGrantedLoans)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.MemoExEdit)
        Me.LayoutControl1.Controls.Add(Me.btnTahator)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(458, 500)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditRemain
        '
        Me.CalcEditRemain.Location = New System.Drawing.Point(12, 316)
        Me.CalcEditRemain.Name = "CalcEditRemain"
        Me.CalcEditRemain.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditRemain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditRemain.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditRemain.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditRemain.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditRemain.Properties.Mask.EditMask = "n0"
        Me.CalcEditRemain.Properties.MaxLength = 10
        Me.CalcEditRemain.Properties.ReadOnly = True
        Me.CalcEditRemain.Size = New System.Drawing.Size(320, 20)
        Me.CalcEditRemain.StyleController = Me.LayoutControl1
        Me.CalcEditRemain.TabIndex = 5
        '
        'CalcEditPaidAmount
        '
        Me.CalcEditPaidAmount.Location = New System.Drawing.Point(12, 340)
        Me.CalcEditPaidAmount.Name = "CalcEditPaidAmount"
        Me.CalcEditPaidAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaidAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaidAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditPaidAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditPaidAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaidAmount.Properties.MaxLength = 10
        Me.CalcEditPaidAmount.Size = New System.Drawing.Size(320, 20)
        Me.CalcEditPaidAmount.StyleController = Me.LayoutControl1
        Me.CalcEditPaidAmount.TabIndex = 4
        '
        'grdGrantedLoans
        '
        Me.grdGrantedLoans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdGrantedLoans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdGrantedLoans.Location = New System.Drawing.Point(12, 60)
        Me.grdGrantedLoans.MainView = Me.grdviewGrantedLoans
        Me.grdGrantedLoans.Name = "grdGrantedLoans"
        Me.grdGrantedLoans.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemSearchLookUpEdit2})
        Me.grdGrantedLoans.Size = New System.Drawing.Size(434, 252)
        Me.grdGrantedLoans.TabIndex = 4
        Me.grdGrantedLoans.UseEmbeddedNavigator = True
        Me.grdGrantedLoans.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewGrantedLoans})
        '
        'grdviewGrantedLoans
        '
        Me.grdviewGrantedLoans.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewGrantedLoans.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewGrantedLoans.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colRefundedAmount, Me.colAmount, Me.colDate, Me.colDuesId, Me.colDescription})
        Me.grdviewGrantedLoans.GridControl = Me.grdGrantedLoans
        Me.grdviewGrantedLoans.GroupPanelText = "کشیدن سطون مورد نظر برای گروه بندی"
        Me.grdviewGrantedLoans.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "InvestorFeeT", Me.colAmount, "")})
        Me.grdviewGrantedLoans.Name = "grdviewGrantedLoans"
        Me.grdviewGrantedLoans.OptionsFind.FindNullPrompt = "متن مورد نظر خود را اینجا تایپ کنید..."
        Me.grdviewGrantedLoans.OptionsFind.ShowCloseButton = False
        Me.grdviewGrantedLoans.OptionsPrint.PrintFilterInfo = True
        Me.grdviewGrantedLoans.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewGrantedLoans.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewGrantedLoans.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewGrantedLoans.OptionsView.RowAutoHeight = True
        Me.grdviewGrantedLoans.OptionsView.ShowFooter = True
        Me.grdviewGrantedLoans.OptionsView.ShowGroupPanel = False
        Me.grdviewGrantedLoans.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = "شماره"
        Me.colId.FieldName = "Id"
        Me.colId.MaxWidth = 60
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 49
        '
        'colRefundedAmount
        '
        Me.colRefundedAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRefundedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRefundedAmount.Caption = "اصل مبلغ "
        Me.colRefundedAmount.DisplayFormat.FormatString = "n0"
        Me.colRefundedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRefundedAmount.FieldName = "RefundedAmount"
        Me.colRefundedAmount.MinWidth = 70
        Me.colRefundedAmount.Name = "colRefundedAmount"
        Me.colRefundedAmount.OptionsColumn.AllowEdit = False
        Me.colRefundedAmount.OptionsColumn.AllowFocus = False
        Me.colRefundedAmount.OptionsColumn.ReadOnly = True
        Me.colRefundedAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RefundedAmount", "{0:n0}")})
        Me.colRefundedAmount.Visible = True
        Me.colRefundedAmount.VisibleIndex = 3
        Me.colRefundedAmount.Width = 204
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مانده مبلغ"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "DebtRemain"
        Me.colAmount.MinWidth = 70
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DebtRemain", "{0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 249
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ"
        Me.colDate.FieldName = "PersianDate"
        Me.colDate.MaxWidth = 90
        Me.colDate.MinWidth = 78
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.AllowFocus = False
        Me.colDate.OptionsColumn.ReadOnly = True
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 80
        '
        'colDuesId
        '
        Me.colDuesId.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesId.Caption = "شماره سند"
        Me.colDuesId.FieldName = "DuesId"
        Me.colDuesId.MaxWidth = 70
        Me.colDuesId.MinWidth = 70
        Me.colDuesId.Name = "colDuesId"
        Me.colDuesId.OptionsColumn.AllowEdit = False
        Me.colDuesId.OptionsColumn.AllowFocus = False
        Me.colDuesId.OptionsColumn.ReadOnly = True
        Me.colDuesId.Width = 70
        '
        'colDescription
        '
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Width = 102
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "ExpenseName"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "ExpenseID"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseID1, Me.colExpenseName1, Me.colTopGroup1, Me.colExpesneGroup1})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colExpenseID1
        '
        Me.colExpenseID1.FieldName = "ExpenseID"
        Me.colExpenseID1.Name = "colExpenseID1"
        '
        'colExpenseName1
        '
        Me.colExpenseName1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpenseName1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName1.Caption = "نام درآمد"
        Me.colExpenseName1.FieldName = "ExpenseName"
        Me.colExpenseName1.Name = "colExpenseName1"
        Me.colExpenseName1.Visible = True
        Me.colExpenseName1.VisibleIndex = 0
        '
        'colTopGroup1
        '
        Me.colTopGroup1.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTopGroup1.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup1.Caption = "کد"
        Me.colTopGroup1.FieldName = "Code"
        Me.colTopGroup1.Name = "colTopGroup1"
        Me.colTopGroup1.Visible = True
        Me.colTopGroup1.VisibleIndex = 2
        '
        'colExpesneGroup1
        '
        Me.colExpesneGroup1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpesneGroup1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup1.Caption = "نام سرفصل درآمد"
        Me.colExpesneGroup1.FieldName = "ExpenseTopGroupName"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "Groupid"
        Me.RepositoryItemSearchLookUpEdit2.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = False
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 12)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = True
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(398, 28)
        Me.PersonSelector1.TabIndex = 12
        Me.PersonSelector1.WithUnknown = False
        '
        'MemoExEdit
        '
        Me.MemoExEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEdit.Location = New System.Drawing.Point(12, 398)
        Me.MemoExEdit.Name = "MemoExEdit"
        Me.MemoExEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit.Properties.ShowIcon = False
        Me.MemoExEdit.Size = New System.Drawing.Size(320, 20)
        Me.MemoExEdit.StyleController = Me.LayoutControl1
        Me.MemoExEdit.TabIndex = 10
        '
        'btnTahator
        '
        Me.btnTahator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTahator.Image = CType(ResourceManager.GetObject("btnTahator.Image"), System.Drawing.Image)
        Me.btnTahator.Location = New System.Drawing.Point(263, 450)
        Me.btnTahator.Name = "btnTahator"
        Me.btnTahator.Size = New System.Drawing.Size(183, 38)
        Me.btnTahator.StyleController = Me.LayoutControl1
        Me.btnTahator.TabIndex = 11
        Me.btnTahator.Text = "ثبت تهاتر "
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(ResourceManager.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 450)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(158, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 364)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "YOUR-SERIAL-HERE"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(320, 30)
        Me.PersianDatePickerDate.TabIndex = 3
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem7, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem9, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(458, 500)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClose
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 438)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(162, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnTahator
        Me.LayoutControlItem7.Location = New System.Drawing.Point(251, 438)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(187, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(162, 438)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(89, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 410)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(438, 28)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.PersonSelector1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(151, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(438, 32)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "نام شراکت کننده"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grdGrantedLoans
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(438, 272)
        Me.LayoutControlItem2.Text = "وام و فروع درپافت شده"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(111, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 352)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(438, 34)
        Me.LayoutControlItem1.Text = "تاریخ ثبت تهاتر"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(111, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.MemoExEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 386)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem9.Text = "توضیحات"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(111, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditPaidAmount
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 328)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem4.Text = "مبلغ دریافتی"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(111, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CalcEditRemain
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 304)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(438, 24)
        Me.LayoutControlItem5.Text = "مبلغ باقیمانده"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(111, 13)
        '
        'optGrantedLoanTahatorWithCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(458, 500)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optGrantedLoanTahatorWithCost"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت تهاتر وام و فرعی دریافتنی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditRemain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaidAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGrantedLoans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewGrantedLoans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnTahator As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents MemoExEdit As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdGrantedLoans As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewGrantedLoans As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefundedAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditPaidAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditRemain As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
End Class
